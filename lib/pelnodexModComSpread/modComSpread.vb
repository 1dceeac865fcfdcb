Imports System.Runtime.CompilerServices
Imports FarPoint.Win.Spread
Imports pelnodexModCommon.modCommon

Namespace pelnodexModComSpread

    ''' <summary>Helpers for the grids (FpSpread) of the screens: cells by tag, sorting, searching, moving rows, Excel and printing.</summary>
    Public Module modComSpread

#Region "Cells"
        ''' <summary>The cell of the row and of the column whose Tag is colTag.</summary>
        <Extension>
        Public Function CellX(sheet As SheetView, row As Integer, colTag As String) As Cell
            Return sheet.Cells(row, sheet.Columns(colTag).Index)
        End Function

        ''' <summary>The cell of the row whose Tag is rowTag and of the column.</summary>
        <Extension>
        Public Function CellX(sheet As SheetView, rowTag As String, col As Integer) As Cell
            Return sheet.Cells(RowIndexOfTag(sheet, rowTag), col)
        End Function

        ''' <summary>The cell of the row whose Tag is rowTag and of the column whose Tag is colTag.</summary>
        <Extension>
        Public Function CellX(sheet As SheetView, rowTag As String, colTag As String) As Cell
            Return sheet.Cells(RowIndexOfTag(sheet, rowTag), sheet.Columns(colTag).Index)
        End Function

        <Extension>
        Public Function CellX(sheet As SheetView, row As Integer, col As Integer) As Cell
            Return sheet.Cells(row, col)
        End Function

        ''' <summary>The block of cells from (row, col) to (row2, col2).</summary>
        <Extension>
        Public Function CellX(sheet As SheetView, row As Integer, col As Integer, row2 As Integer, col2 As Integer) As Cell
            Return sheet.Cells(row, col, row2, col2)
        End Function

        ''' <summary>The first row whose Tag is rowTag; -1 when none is.</summary>
        Private Function RowIndexOfTag(sheet As SheetView, rowTag As String) As Integer
            For r = 0 To sheet.RowCount - 1
                If Convert.ToString(sheet.Rows(r).Tag) = rowTag Then Return r
            Next
            Return -1
        End Function

        ''' <summary>Joins rowCount × colCount cells from (row, col) into one.</summary>
        Public Sub AddSpanCells(sheet As SheetView, row As Integer, col As Integer, rowCount As Integer, colCount As Integer)
            sheet.AddSpanCell(row, col, rowCount, colCount)
        End Sub
#End Region

#Region "Grids of a form"
        ''' <summary>
        ''' Gives every grid on the control, and in the containers inside it, the arrow cursor over
        ''' cells and locked cells. Returns " ", or the message of an error.
        ''' </summary>
        Public Function SpreadSetCursor(myForm As Control) As String
            Try
                For Each ctrl As Control In myForm.Controls
                    If TypeOf ctrl Is FpSpread Then
                        Dim sp = CType(ctrl, FpSpread)
                        sp.SetCursor(CursorType.Normal, Cursors.Arrow)
                        sp.SetCursor(CursorType.LockedCell, Cursors.Arrow)
                    End If
                    If ctrl.HasChildren Then SpreadSetCursor(ctrl)
                Next
            Catch ex As Exception
                Return ex.Message
            End Try
            Return Space(1)
        End Function

        ''' <summary>
        ''' Lays the control over the column header cell of column col (headerRow is the header
        ''' row, -1 the last one), so that it moves with the column.
        ''' </summary>
        Public Sub SprHeader_Ctrl(spr As FpSpread, col As Integer, ctrl As Control, sheetIndex As Integer, headerRow As Integer)
            Dim sheet = spr.Sheets(sheetIndex)
            Dim x = 0
            If sheet.RowHeader.Visible Then
                For c = 0 To sheet.RowHeader.ColumnCount - 1
                    If sheet.RowHeader.Columns(c).Visible Then x += CInt(sheet.RowHeader.Columns(c).Width)
                Next
            End If
            For c = spr.GetViewportLeftColumn(0) To col - 1
                If sheet.Columns(c).Visible Then x += CInt(sheet.Columns(c).Width)
            Next
            Dim hRow = If(headerRow < 0, sheet.ColumnHeader.RowCount - 1, headerRow)
            Dim y = 0
            For r = 0 To hRow - 1
                If sheet.ColumnHeader.Rows(r).Visible Then y += CInt(sheet.ColumnHeader.Rows(r).Height)
            Next
            Dim p = spr.PointToScreen(New Point(x, y))
            If ctrl.Parent IsNot Nothing Then p = ctrl.Parent.PointToClient(p)
            ctrl.SetBounds(p.X, p.Y, CInt(sheet.Columns(col).Width), CInt(sheet.ColumnHeader.Rows(hRow).Height))
            ctrl.BringToFront()
        End Sub
#End Region

#Region "Sorting and moving rows"
        ''' <summary>
        ''' Sorts the rows of the grid's active sheet by the clicked column: ascending, and
        ''' descending when the column is already sorted ascending. The column shows the order.
        ''' </summary>
        Public Sub SpreadSort(spr As FpSpread, e As CellClickEventArgs)
            Dim sheet = spr.ActiveSheet
            Dim ascending = sheet.Columns(e.Column).SortIndicator <> Model.SortIndicator.Ascending
            sheet.SortRows(e.Column, ascending, True)
        End Sub

        ''' <summary>Moves the active row one up (or down) past its neighbour; the active cell goes with it.</summary>
        Public Sub SpreadRow_UPandDown(sheet As SheetView, up As Boolean)
            If sheet.RowCount = 0 Then Exit Sub
            Dim seq = sheet.ActiveRowIndex
            Dim col = sheet.ActiveColumnIndex
            If up Then
                If seq = 0 Then Exit Sub
                sheet.AddRows(seq - 1, 1)
                sheet.CopyRange(seq + 1, 0, seq - 1, 0, 1, sheet.ColumnCount, False)
                sheet.RemoveRows(seq + 1, 1)
                sheet.SetActiveCell(seq - 1, col)
            Else
                If seq = sheet.RowCount - 1 Then Exit Sub
                sheet.AddRows(seq + 2, 1)
                sheet.CopyRange(seq, 0, seq + 2, 0, 1, sheet.ColumnCount, False)
                sheet.RemoveRows(seq, 1)
                sheet.SetActiveCell(seq + 1, col)
            End If
        End Sub
#End Region

#Region "Searching"
        ''' <summary>
        ''' Finds text in column col of the active sheet, from the row after the active one (from
        ''' the top with fromTop) round to where it started, and selects the row of the hit.
        ''' exact: the whole cell text; otherwise anywhere in it (case not counting). Returns the
        ''' row, or -1 when no row has the text.
        ''' </summary>
        Public Function SpreadSeek(spr As FpSpread, col As Integer, text As String, exact As Boolean, fromTop As Boolean) As Integer
            Dim sheet = spr.ActiveSheet
            Dim row = SeekRow(sheet, col, text, If(exact, SeekMatch.Whole, SeekMatch.Anywhere), If(fromTop, 0, sheet.ActiveRowIndex + 1))
            If row >= 0 Then SelectRow(spr, sheet, row, col)
            Return row
        End Function

        ''' <summary>
        ''' Opens the search box for column col of the sheet, captioned with the column's name.
        ''' Each Enter finds the next row whose cell has the text (mode 0: anywhere in it, 1: at
        ''' its start), selects that row and then calls handler, if given, with it.
        ''' </summary>
        Public Sub SprSearchShow(spr As FpSpread, sheetIndex As Integer, col As Integer, caption As String, Optional mode As Integer = 0, Optional handler As SelectedCellHandler = Nothing)
            Dim f As New frmSprSearch(spr, sheetIndex, col, caption, If(mode = 1, SeekMatch.Start, SeekMatch.Anywhere), handler)
            f.Show(spr.FindForm())
        End Sub

        Friend Enum SeekMatch
            Anywhere
            Start
            Whole
        End Enum

        ''' <summary>The first row from startRow on (then from the top) whose cell in col matches text; -1 if none.</summary>
        Friend Function SeekRow(sheet As SheetView, col As Integer, text As String, match As SeekMatch, startRow As Integer) As Integer
            text = Trim(text & "")
            If text = "" OrElse sheet.RowCount = 0 Then Return -1
            For i = 0 To sheet.RowCount - 1
                Dim r = (Math.Max(0, startRow) + i) Mod sheet.RowCount
                Dim cell = Trim(sheet.Cells(r, col).Text & "")
                Dim hit As Boolean
                Select Case match
                    Case SeekMatch.Whole : hit = String.Equals(cell, text, StringComparison.OrdinalIgnoreCase)
                    Case SeekMatch.Start : hit = cell.StartsWith(text, StringComparison.OrdinalIgnoreCase)
                    Case Else : hit = cell.IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0
                End Select
                If hit Then Return r
            Next
            Return -1
        End Function

        ''' <summary>Makes (row, col) the active cell, selects its row and scrolls it into view.</summary>
        Friend Sub SelectRow(spr As FpSpread, sheet As SheetView, row As Integer, col As Integer)
            sheet.SetActiveCell(row, col)
            sheet.AddSelection(row, -1, 1, -1)
            If spr.ActiveSheet Is sheet Then spr.ShowCell(row, col)
        End Sub

        ''' <summary>Whether more than one cell (or row) of the sheet is selected.</summary>
        Public Function IsBlockedSpread(spr As FpSpread, sheetIndex As Integer) As Boolean
            Dim sheet = spr.Sheets(sheetIndex)
            If sheet.SelectionCount > 1 Then Return True
            If sheet.SelectionCount = 0 Then Return False
            Dim sel = sheet.GetSelection(0)
            Return sel.RowCount <> 1 OrElse (sel.Column >= 0 AndAlso sel.ColumnCount <> 1)
        End Function
#End Region

#Region "Excel and printing"
        ''' <summary>
        ''' Asks where to save (fileTitle is the proposed name) and writes the grid's sheets to that
        ''' .xls file, with the row headers, the column headers, and only the rows and columns
        ''' shown, as asked. Returns False when nothing was saved.
        ''' </summary>
        Public Function SaveExcel(fileTitle As String, spr As FpSpread, rowHeaders As Boolean, columnHeaders As Boolean, asViewed As Boolean) As Boolean
            Return SaveExcelAs(fileTitle, ".xls", spr, ExcelFlags(rowHeaders, columnHeaders, asViewed, False), False)
        End Function

        ''' <summary>
        ''' SaveExcel in the .xlsx format; dataOnly leaves out colours and alignment, doneMessage
        ''' says so when the file is written.
        ''' </summary>
        Public Function SaveExcelXlsx(fileTitle As String, spr As FpSpread, rowHeaders As Boolean, dataOnly As Boolean, columnHeaders As Boolean, asViewed As Boolean, doneMessage As Boolean) As Boolean
            Dim flags = ExcelFlags(rowHeaders, columnHeaders, asViewed, dataOnly) Or FarPoint.Excel.ExcelSaveFlags.UseOOXMLFormat
            Return SaveExcelAs(fileTitle, ".xlsx", spr, flags, doneMessage)
        End Function

        Private Function ExcelFlags(rowHeaders As Boolean, columnHeaders As Boolean, asViewed As Boolean, dataOnly As Boolean) As FarPoint.Excel.ExcelSaveFlags
            Dim flags = FarPoint.Excel.ExcelSaveFlags.NoFlagsSet
            If rowHeaders Then flags = flags Or FarPoint.Excel.ExcelSaveFlags.SaveCustomRowHeaders
            If columnHeaders Then flags = flags Or FarPoint.Excel.ExcelSaveFlags.SaveCustomColumnHeaders
            If asViewed Then flags = flags Or FarPoint.Excel.ExcelSaveFlags.SaveAsViewed
            If dataOnly Then flags = flags Or FarPoint.Excel.ExcelSaveFlags.DataOnly
            Return flags
        End Function

        Private Function SaveExcelAs(fileTitle As String, ext As String, spr As FpSpread, flags As FarPoint.Excel.ExcelSaveFlags, doneMessage As Boolean) As Boolean
            Using sfd As New SaveFileDialog
                sfd.FileName = fileTitle & ext
                sfd.DefaultExt = ext.Substring(1)
                sfd.Filter = "Excel 파일 (*" & ext & ")|*" & ext & "|모든 파일 (*.*)|*.*"
                sfd.OverwritePrompt = True
                If sfd.ShowDialog(spr.FindForm()) <> DialogResult.OK Then Return False
                Try
                    spr.SaveExcel(sfd.FileName, flags)
                Catch ex As Exception
                    Msg("엑셀 파일을 저장하지 못했습니다." & vbCrLf & ex.Message, MessageBoxButtons.OK, 3, "엑셀 저장")
                    Return False
                End Try
                If doneMessage Then Msg("저장이 완료되었습니다." & vbCrLf & sfd.FileName, MessageBoxButtons.OK, 1, "엑셀 저장")
            End Using
            Return True
        End Function

#End Region

    End Module

End Namespace
