Imports System.IO
Imports FarPoint.Win.Spread
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread
Imports Xunit

''' <summary>The library's models, calculation records and grid helpers.</summary>
Public Class LibModelsTests

    <Fact>
    Public Sub ModelIsFilledFromItsTablesPrefixedColumns()
        ' The queries below all run on the shared connection myCon, so it is loaded before the
        ' first one.
        DbConLoad(True)

        ' The SELECT returns literal values under column names that carry the table's prefix
        ' (doctor_), and the assertions show DpQuery puts each one on the model property named by
        ' the rest, so doctor_meonheo lands in Meonheo; @code is filled from the anonymous object
        ' and "cs2002" is the database queried.
        Dim doc = DpQuery(Of pelnodexModels.Cs2002.Doctor)(myCon, "SELECT @code AS doctor_code, '김의사' AS doctor_name, '12345' AS doctor_meonheo, '1' AS doctor_etc14", New With {.code = "D01"}, "cs2002").Single()
        Assert.Equal("D01", doc.Code)
        Assert.Equal("김의사", doc.Name)
        Assert.Equal("12345", doc.Meonheo)
        Assert.Equal("1", doc.Etc14)

        ' Underscores after the prefix do not block the match: hdl_lab_satisfy fills Labsatisfy
        ' and hdl_hb_satisfy fills Hbsatisfy. 1.0E0 is a floating literal, so that column arrives
        ' as a value the Double property takes.
        Dim hdl = DpQueryFirst(Of pelnodexModels.Cs2002.Hemodialysislist)(myCon, "SELECT 12 AS hdl_count, 1.0E0 AS hdl_lab_satisfy, '1' AS hdl_hb_satisfy", Nothing, "cs2002")
        Assert.Equal(12, hdl.Count)
        Assert.Equal(1.0, hdl.Labsatisfy)
        Assert.Equal("1", hdl.Hbsatisfy)

        ' The log model uses the bl_ prefix: bl_logdatetime fills LogDateTime and bl_loggubun
        ' fills LogGubun, so the match ignores case, and the datetime text is kept as given.
        Dim log = DpQuery(Of pelnodexModels.Cs2002log.Baselistlog)(myCon, "SELECT '2026-12-15 10:00:00' AS bl_logdatetime, 'U' AS bl_loggubun, '값' AS bl_myung", Nothing, "cs2002").Single()
        Assert.Equal("2026-12-15 10:00:00", log.LogDateTime)
        Assert.Equal("U", log.LogGubun)
        Assert.Equal("값", log.Myung)
    End Sub


    ''' <summary>A grid with a name column (1) and an age column (2) over three rows.</summary>
    Private Shared Function Grid() As FpSpread
        ' Column 0 holds row keys R0 to R2, so a test can tell which original row moved. The
        ' header cells of columns 1 and 2 carry the titles the search box and the Excel export
        ' show.
        Dim spr As New FpSpread
        spr.Sheets.Add(New SheetView)
        Dim sv = spr.Sheets(0)
        sv.ColumnCount = 3
        sv.RowCount = 3
        sv.ColumnHeader.Cells(0, 1).Text = "이름"
        sv.ColumnHeader.Cells(0, 2).Text = "나이"
        ' The ages are Doubles and out of order (41, 9, 27), so an ascending sort has to move
        ' rows.
        Dim rows = {({"박", 41.0}), ({"김철수", 9.0}), ({"이영희", 27.0})}
        For r = 0 To 2
            sv.Cells(r, 0).Value = "R" & r
            sv.Cells(r, 1).Value = rows(r)(0)
            sv.Cells(r, 2).Value = rows(r)(1)
        Next
        Return spr
    End Function

    <Fact>
    Public Sub ClickedColumnSortsAscendingThenDescending()
        Dim spr = Grid()
        ' The last two flags mark a click on the column header of column 2, the age column.
        Dim click As New CellClickEventArgs(spr, 0, 2, 0, 0, MouseButtons.Left, True, False)
        ' A first click sorts ascending to 9, 27, 41. R1, which held 9, comes to the top, which
        ' shows that whole rows move and not just the clicked column.
        SpreadSort(spr, click)
        Assert.Equal({9.0, 27.0, 41.0}, Enumerable.Range(0, 3).Select(Function(r) CDbl(spr.Sheets(0).Cells(r, 2).Value)))
        Assert.Equal("R1", spr.Sheets(0).Cells(0, 0).Value)
        ' A second click on the same header reverses the order to 41, 27, 9.
        SpreadSort(spr, click)
        Assert.Equal({41.0, 27.0, 9.0}, Enumerable.Range(0, 3).Select(Function(r) CDbl(spr.Sheets(0).Cells(r, 2).Value)))
    End Sub

    <Fact>
    Public Sub SearchHitSelectsItsRow()
        Dim spr = Grid()
        Dim sv = spr.Sheets(0)
        ' SpreadSeek looks in column 1 for a cell holding the text and returns its row, here 2.
        ' That row becomes active and is selected from column 0 to column 2, while earlier
        ' selections go. With both flags True the same search returns -1.
        Assert.Equal(2, SpreadSeek(spr, 1, "영희", False, False))
        Assert.Equal(2, sv.ActiveRowIndex)
        Assert.True(sv.IsSelected(2, 0) AndAlso sv.IsSelected(2, 2))
        Assert.False(sv.IsSelected(0, 1))
        Assert.Equal(-1, SpreadSeek(spr, 1, "영희", True, True))

        ' The search box finds the next row whose cell starts with the text and hands it on.
        Dim found As New List(Of Integer)
        ' The search box is found by its title, which is the header text passed in followed by "
        ' 검색". The callback gets the row of each hit.
        SprSearchShow(spr, 0, 1, "이름", 1, Sub(s, row, col) found.Add(row))
        Dim box = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "이름 검색")
        box.Controls.OfType(Of TextBox)().Single().Text = "김"
        ' The box's only button runs the search. Row 1 holds the only name starting with the typed
        ' text, so the callback receives 1 and the grid's active row moves there.
        box.Controls.OfType(Of Button)().Single().PerformClick()
        box.Close()
        Assert.Equal({1}, found)
        Assert.Equal(1, sv.ActiveRowIndex)
    End Sub

    <Fact>
    Public Sub SheetSavedToExcelReadsBack()
        ' The Korean file name exercises a non-ASCII path. Any earlier file is deleted first, so a
        ' save that fails cannot pass on a leftover.
        Dim file = Path.Combine(Path.GetTempPath(), "libm_목록.xls")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim spr = Grid()
        ' Dialogs answers each dialog with OK; OnDialog types the file name into the save dialog
        ' before that answer.
        Using dlg As New Dialogs(DialogResult.OK)
            dlg.OnDialog = Sub(f) Dialogs.TypeFileName(f, file, "목록.xls")
            Assert.True(SaveExcel("목록", spr, False, True, True))
        End Using
        Using fs = IO.File.OpenRead(file)
            ' The file is read back with NPOI's HSSF reader for .xls. Row 0 holds the column
            ' headers, so grid row r lands on sheet row r + 1; the third grid row, age 27, is
            ' sheet row 3.
            Dim ws = New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheetAt(0)
            Assert.Equal("이름", ws.GetRow(0).GetCell(1).StringCellValue)
            Assert.Equal("김철수", ws.GetRow(2).GetCell(1).StringCellValue)
            Assert.Equal(27.0, ws.GetRow(3).GetCell(2).NumericCellValue)
        End Using
        IO.File.Delete(file)
    End Sub

End Class
