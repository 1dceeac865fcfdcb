' Stand-in for the Spread grid control (FarPoint.Excel): saving a grid's sheets to an Excel file.
' The file is written by NPOI (.xls through HSSF, .xlsx through XSSF). See README.md in this folder.

Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace FarPoint.Excel

    ''' <summary>What SaveExcel writes besides the cells, and in which format (the grid's documented values).</summary>
    <Flags>
    Public Enum ExcelSaveFlags
        NoFlagsSet = 0
        ''' <summary>The row header columns are written left of the cells.</summary>
        SaveCustomRowHeaders = 2
        ''' <summary>The column header rows are written above the cells.</summary>
        SaveCustomColumnHeaders = 4
        ''' <summary>Hidden (filtered out) rows are left out.</summary>
        SaveAsFiltered = 8
        ''' <summary>The .xlsx (Office Open XML) format instead of .xls.</summary>
        UseOOXMLFormat = 16
        ''' <summary>Values only, no cell colours or fonts.</summary>
        DataOnly = 32
        ''' <summary>As on the screen: hidden rows and hidden columns are left out (includes SaveAsFiltered).</summary>
        SaveAsViewed = 136
    End Enum

End Namespace

Namespace FarPoint.Win.Spread

    Friend Module ExcelWriter

        Friend Function Save(spread As FpSpread, fileName As String, flags As FarPoint.Excel.ExcelSaveFlags) As Boolean
            Dim xlsx = (flags And FarPoint.Excel.ExcelSaveFlags.UseOOXMLFormat) <> 0 OrElse Path.GetExtension(fileName).Equals(".xlsx", StringComparison.OrdinalIgnoreCase)
            Dim wb As IWorkbook = If(xlsx, CType(New NPOI.XSSF.UserModel.XSSFWorkbook(), IWorkbook), New NPOI.HSSF.UserModel.HSSFWorkbook())
            Dim names As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each sv In spread.Sheets
                Dim name = WorkbookUtil.CreateSafeSheetName(If(sv.SheetName = "", "Sheet" & (names.Count + 1), sv.SheetName))
                While names.Contains(name)
                    name = WorkbookUtil.CreateSafeSheetName(name & "_")
                End While
                names.Add(name)
                WriteSheet(wb, wb.CreateSheet(name), sv, flags)
            Next
            If wb.NumberOfSheets = 0 Then wb.CreateSheet("Sheet1")
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
            Return True
        End Function

        Private Sub WriteSheet(wb As IWorkbook, ws As ISheet, sv As SheetView, flags As FarPoint.Excel.ExcelSaveFlags)
            Dim skipRows = (flags And FarPoint.Excel.ExcelSaveFlags.SaveAsFiltered) <> 0
            Dim skipCols = (flags And FarPoint.Excel.ExcelSaveFlags.SaveAsViewed) = FarPoint.Excel.ExcelSaveFlags.SaveAsViewed
            Dim withColHead = (flags And FarPoint.Excel.ExcelSaveFlags.SaveCustomColumnHeaders) <> 0
            Dim withRowHead = (flags And FarPoint.Excel.ExcelSaveFlags.SaveCustomRowHeaders) <> 0
            Dim styled = (flags And FarPoint.Excel.ExcelSaveFlags.DataOnly) = 0

            Dim rows = Enumerable.Range(0, sv.RowCount).Where(Function(r) Not skipRows OrElse sv.Data.RowShown(r)).ToList()
            Dim cols = Enumerable.Range(0, sv.ColumnCount).Where(Function(c) Not skipCols OrElse sv.Data.ColShown(c)).ToList()
            Dim headRows = If(withColHead, Enumerable.Range(0, sv.ColHead.RowTotal).ToList(), New List(Of Integer))
            Dim headCols = If(withRowHead, Enumerable.Range(0, sv.RowHead.ColTotal).ToList(), New List(Of Integer))
            Dim rowOff = headRows.Count
            Dim colOff = headCols.Count
            Dim styles As New Dictionary(Of String, ICellStyle)

            ' Column header rows (the bottom one holds the column labels).
            For hi = 0 To headRows.Count - 1
                Dim xr = ws.CreateRow(hi)
                For ci = 0 To cols.Count - 1
                    Dim c = cols(ci)
                    Dim text = If(headRows(hi) = sv.ColHead.RowTotal - 1, sv.ColumnLabel(c), sv.ColHead.GetText(headRows(hi), c))
                    xr.CreateCell(colOff + ci).SetCellValue(text)
                Next
            Next
            ' Cells, each row after its row header cells.
            For ri = 0 To rows.Count - 1
                Dim r = rows(ri)
                Dim xr = ws.CreateRow(rowOff + ri)
                For hc = 0 To headCols.Count - 1
                    Dim text = If(headCols(hc) = sv.RowHead.ColTotal - 1, sv.RowLabel(r), sv.RowHead.GetText(r, headCols(hc)))
                    xr.CreateCell(hc).SetCellValue(text)
                Next
                For ci = 0 To cols.Count - 1
                    Dim c = cols(ci)
                    Dim v = sv.Data.GetValue(r, c)
                    Dim ct = sv.Data.EffCellType(r, c)
                    Dim xc = xr.CreateCell(colOff + ci)
                    If v Is Nothing OrElse IsDBNull(v) Then
                        ' left blank
                    ElseIf TypeOf v Is Boolean Then
                        xc.SetCellValue(CBool(v))
                    ElseIf IsNumeric(v) AndAlso Not TypeOf v Is String Then
                        xc.SetCellValue(Convert.ToDouble(v))
                    Else
                        xc.SetCellValue(ct.Format(v))
                    End If
                    If styled Then
                        Dim st = StyleFor(wb, styles, sv.Data.EffHAlign(r, c), sv.Data.EffFore(r, c))
                        If st IsNot Nothing Then xc.CellStyle = st
                    End If
                Next
            Next
            ' Joined cells (of the column header rows and of the cells) and column widths.
            Merge(ws, sv.ColHead.Spans, headRows, cols, 0, colOff)
            Merge(ws, sv.Data.Spans, rows, cols, rowOff, colOff)
            For ci = 0 To cols.Count - 1
                Dim px = If(sv.Data.ColShown(cols(ci)), sv.Data.ColWidth(cols(ci)), 0)
                ws.SetColumnWidth(colOff + ci, Math.Min(255 * 256, Math.Max(0, px * 256 \ 7)))
            Next
        End Sub

        ''' <summary>Each span whose ends are written becomes a merged region.</summary>
        Private Sub Merge(ws As ISheet, spans As List(Of SpanData), rows As List(Of Integer), cols As List(Of Integer), rowOff As Integer, colOff As Integer)
            For Each sp In spans
                Dim r1 = rows.IndexOf(sp.Row), c1 = cols.IndexOf(sp.Col)
                Dim r2 = rows.IndexOf(sp.Row + sp.RowCount - 1), c2 = cols.IndexOf(sp.Col + sp.ColCount - 1)
                If r1 >= 0 AndAlso c1 >= 0 AndAlso r2 >= r1 AndAlso c2 >= c1 AndAlso (r2 > r1 OrElse c2 > c1) Then
                    ws.AddMergedRegion(New CellRangeAddress(rowOff + r1, rowOff + r2, colOff + c1, colOff + c2))
                End If
            Next
        End Sub

        ''' <summary>One cell style per alignment and text colour used.</summary>
        Private Function StyleFor(wb As IWorkbook, cache As Dictionary(Of String, ICellStyle), h As CellHorizontalAlignment, fore As Color) As ICellStyle
            If h = CellHorizontalAlignment.General AndAlso (fore.IsEmpty OrElse fore.ToArgb() = Color.Black.ToArgb()) Then Return Nothing
            Dim key = h.ToString() & "|" & fore.ToArgb()
            Dim st As ICellStyle = Nothing
            If cache.TryGetValue(key, st) Then Return st
            st = wb.CreateCellStyle()
            Select Case h
                Case CellHorizontalAlignment.Left : st.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Left
                Case CellHorizontalAlignment.Center : st.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Center
                Case CellHorizontalAlignment.Right : st.Alignment = NPOI.SS.UserModel.HorizontalAlignment.Right
            End Select
            If Not fore.IsEmpty AndAlso fore.ToArgb() <> Color.Black.ToArgb() Then
                Dim f = wb.CreateFont()
                f.Color = NearestIndexedColor(fore)
                st.SetFont(f)
            End If
            cache(key) = st
            Return st
        End Function

        ''' <summary>The standard palette colour nearest to c (both formats take an indexed font colour).</summary>
        Private Function NearestIndexedColor(c As Color) As Short
            Dim palette As New Dictionary(Of Short, Color) From {
                {IndexedColors.Black.Index, Color.Black}, {IndexedColors.Red.Index, Color.Red}, {IndexedColors.Blue.Index, Color.Blue},
                {IndexedColors.Green.Index, Color.Green}, {IndexedColors.DarkRed.Index, Color.DarkRed}, {IndexedColors.DarkBlue.Index, Color.DarkBlue},
                {IndexedColors.Grey50Percent.Index, Color.Gray}, {IndexedColors.Orange.Index, Color.Orange}, {IndexedColors.Violet.Index, Color.Violet},
                {IndexedColors.White.Index, Color.White}, {IndexedColors.Brown.Index, Color.Brown}, {IndexedColors.Teal.Index, Color.Teal}}
            Return palette.OrderBy(Function(kv) Math.Abs(CInt(kv.Value.R) - c.R) + Math.Abs(CInt(kv.Value.G) - c.G) + Math.Abs(CInt(kv.Value.B) - c.B)).First().Key
        End Function

    End Module

End Namespace
