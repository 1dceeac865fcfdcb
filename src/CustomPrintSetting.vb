Imports pelnodexModCommon
Imports FarPoint.Win.Spread

''' <summary>
''' Text layout of one custom label, by code: 구분 O (name band) or P (patient barcode) followed by 1 (입원) or 2 (외래).
''' Row 0 holds the X coordinates and column 0 the Y coordinates (the green header cells, where Insert and Delete
''' add or remove a line); each other cell holds one entry, edited through FrmCustomNameBandEdit.
''' Stored as baselist CustomNameBandPrint/code, bl_etc1 = one "text,x,y,fontSize,barCode" line per entry.
''' </summary>
Public Class CustomPrintSetting
    Private Const GUBUN As String = "CustomNameBandPrint"
    Private _code As String = ""

    Private ReadOnly Property Sv As SheetView
        Get
            Return sprCustom.Sheets(0)
        End Get
    End Property

    ''' <summary>Shows the stored layout of the code (an empty sheet when none is stored).</summary>
    Public Sub LoadData(code As String)
        _code = code
        Clear()
        Dim attr As String = clsBaseList.Seeks(GUBUN, code, "bl_etc1")
        If attr?.Trim <> "" Then
            LoadSpreadData(attr.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(AddressOf ToModel).ToList)
        End If
    End Sub

    ''' <summary>Stores the sheet under the code last loaded; an empty sheet removes the stored layout.</summary>
    Public Sub Save()
        If _code = "" Then Exit Sub
        Dim text = GetTextFromSpread()
        ' Nothing: a coordinate is missing and the user was told; the stored layout stays.
        If text Is Nothing Then Exit Sub
        If text = "" Then
            clsBaseList.Delete(GUBUN, _code)
        Else
            clsBaseList.Replace(GUBUN, _code, "", text)
        End If
    End Sub

    ''' <summary>Puts the basic patient-barcode layout on the sheet (stored on 저장).</summary>
    Public Sub SetDefault()
        Clear()
        LoadSpreadData(New List(Of CustomNamePrintModel) From {
                       New CustomNamePrintModel With {.text = "{수진자명}", .xValue = 10, .yValue = 20, .fontSize = 11},
                       New CustomNamePrintModel With {.text = "{차트번호}", .xValue = 150, .yValue = 20, .fontSize = 11},
                       New CustomNamePrintModel With {.text = "{성}/{나이}", .xValue = 10, .yValue = 12, .fontSize = 9},
                       New CustomNamePrintModel With {.text = "{생년월일:yyyy-MM-dd}", .xValue = 150, .yValue = 12, .fontSize = 9},
                       New CustomNamePrintModel With {.text = "{바코드}", .xValue = 10, .yValue = 0, .fontSize = 11, .barCode = True}})
    End Sub

    Private Function ToModel(line As String) As CustomNamePrintModel
        Dim f = line.Split(","c)
        Dim np As New CustomNamePrintModel With {.text = f(0)}
        If f.Length > 1 Then np.xValue = Val(f(1))
        If f.Length > 2 Then np.yValue = Val(f(2))
        If f.Length > 3 Then np.fontSize = Val(f(3))
        If f.Length > 4 Then np.barCode = f(4) = "1"
        Return np
    End Function

    Private Sub Clear()
        Sv.RowCount = 0
        Sv.ColumnCount = 0
        Sv.RowCount = 10
        Sv.ColumnCount = 10
        SetCellsSetting()
    End Sub

    Private Sub SetCellsSetting()
        Sv.Cells(0, 0).Value = "X → / Y ↓"
        For c As Integer = 0 To Sv.ColumnCount - 1
            Sv.Cells(0, c).BackColor = Color.LightGreen
        Next
        For r As Integer = 0 To Sv.RowCount - 1
            Sv.Cells(r, 0).BackColor = Color.LightGreen
            For c As Integer = 1 To Sv.ColumnCount - 1
                ' Entries change only through the edit dialog, which also sets the cell Tag.
                If r > 0 Then Sv.Cells(r, c).Locked = True
            Next
        Next
    End Sub

    Private Sub LoadSpreadData(npList As List(Of CustomNamePrintModel))
        Dim xList = npList.Select(Function(np) np.xValue).Distinct().OrderBy(Function(x) x).ToList
        Dim yList = npList.Select(Function(np) np.yValue).Distinct().OrderBy(Function(y) y).ToList
        If Sv.ColumnCount < xList.Count + 1 Then Sv.ColumnCount = xList.Count + 1
        If Sv.RowCount < yList.Count + 1 Then Sv.RowCount = yList.Count + 1
        SetCellsSetting()
        For i As Integer = 0 To xList.Count - 1
            Sv.Cells(0, i + 1).Value = xList(i)
        Next
        For i As Integer = 0 To yList.Count - 1
            Sv.Cells(i + 1, 0).Value = yList(i)
        Next
        For Each np In npList
            Dim cell = Sv.Cells(yList.IndexOf(np.yValue) + 1, xList.IndexOf(np.xValue) + 1)
            cell.Value = np.text
            cell.Tag = np
        Next
    End Sub

    Private Function GetTextFromSpread() As String
        Dim lines As New List(Of String)
        For r As Integer = 1 To Sv.RowCount - 1
            For c As Integer = 1 To Sv.ColumnCount - 1
                Dim cell = Sv.Cells(r, c)
                If TypeOf cell.Tag IsNot CustomNamePrintModel OrElse cell.Text?.Trim = "" Then Continue For
                If Sv.Cells(0, c).Text?.Trim = "" OrElse Sv.Cells(r, 0).Text?.Trim = "" Then
                    MsgBox(String.Format("x: {0}   y: {1} 위치 값을 입력하세요.", c + 1, r + 1))
                    Return Nothing
                End If
                Dim np = CType(cell.Tag, CustomNamePrintModel)
                ' The position is the header value now shown, so moving a header moves its entries.
                lines.Add(String.Join(",", np.text, Val(Sv.Cells(0, c).Text), Val(Sv.Cells(r, 0).Text), np.fontSize, If(np.barCode, "1", "0")))
            Next
        Next
        Return String.Join(vbCrLf, lines)
    End Function

    Private Sub sprCustom_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprCustom.CellDoubleClick
        If e.Row <= 0 OrElse e.Column <= 0 Then Exit Sub
        Dim cell = Sv.Cells(e.Row, e.Column)
        Dim fp As New FrmCustomNameBandEdit
        fp.np = If(TypeOf cell.Tag Is CustomNamePrintModel, CType(cell.Tag, CustomNamePrintModel), New CustomNamePrintModel)
        fp.ShowDialog()
        ' The dialog may hand back a new model (blank text or 삭제), so it is read back from the dialog.
        Dim np = fp.np
        If np.hasEdit Then
            cell.Value = np.text
            cell.Tag = If(np.text <> "", np, Nothing)
        End If
    End Sub

    Private Sub sprCustom_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles sprCustom.DialogKey
        Dim row = Sv.ActiveRowIndex
        Dim col = Sv.ActiveColumnIndex
        ' Only the header cells take Insert/Delete: row 0 for a column, column 0 for a row.
        Select Case e.KeyCode
            Case Keys.Insert
                If row = 0 AndAlso col > 0 Then Sv.Columns.Add(col, 1)
                If col = 0 AndAlso row > 0 Then Sv.Rows.Add(row, 1)
            Case Keys.Delete
                If row = 0 AndAlso col > 0 AndAlso Sv.ColumnCount > 2 Then Sv.Columns.Remove(col, 1)
                If col = 0 AndAlso row > 0 AndAlso Sv.RowCount > 2 Then Sv.Rows.Remove(row, 1)
            Case Else
                Exit Sub
        End Select
        SetCellsSetting()
    End Sub
End Class
