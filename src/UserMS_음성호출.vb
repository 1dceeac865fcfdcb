' Keeps a per-computer list of treatment room codes for voice calls. Load_Data fills two grids:
' sprVoiceCall with the saved 'VCall' entries (computer and room list), and sprJRforVC with doctor
' codes filtered by today's date and excluding doctor_etc3 = '1'. Double-clicking a doctor row
' appends its code to the room cell of the active sprVoiceCall row. Save_Data writes every row
' back through clsBaseList.Replace, and the right-click menu deletes the active row's entry and
' reloads the grid. Each computer cell is a combo box listing the computer table.
Imports pelnodexModCommon
Imports FarPoint.Win.Spread

Public Class UserMS_음성호출
    Implements IMasterSetting

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        TextView1.EventControls(Me)

    End Sub

    ''' <summary>
    ''' 커서 Enter
    ''' </summary>
    ''' <param name="control"></param>
    Sub TextView1_SelectedMouseEnter(ByVal control As Control) Handles TextView1.SelectedMouseEnter

        ' The text TextInjecter1 holds for the control under the cursor is shown in TextView1.
        Dim strText As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = strText

    End Sub

    Sub Load_Data() Implements IMasterSetting.Load_Data

        sprVCListShow()
        sprJRlistShow()

        btnComAdd.BackColor = Color.Blue

    End Sub

    Sub Save_Data() Implements IMasterSetting.Save_Data

        VoiceCallSave()

    End Sub

    Private Sub VoiceCallSave()
        With sprVoiceCall.Sheets(0)
            ' Each row is passed to Replace under the 'VCall' group, pairing the computer cell
            ' with the room cell.
            For i As Int32 = 0 To .RowCount - 1
                Dim str_computer As String = .Cells(i, .Columns("설정컴퓨터").Index).Value
                Dim str_jinRoom As String = .Cells(i, .Columns("진료실").Index).Value
                clsBaseList.Replace("VCall", str_computer, str_jinRoom)
            Next
        End With
    End Sub

    Private Sub btnComAdd_Click(sender As Object, e As EventArgs) Handles btnComAdd.Click

        If IsNumeric(txtComNum.Text) Then
            Dim add_com_num As Integer = CInt(txtComNum.Text)

            Dim sheet1 As SheetView = sprVoiceCall.Sheets(0)

            ' Clearing first means the grid ends with exactly the entered number of blank rows.
            ' For example, entering 3 on a 5-row grid leaves 3 empty rows, not 8, and any rows not
            ' yet saved are lost.
            sheet1.RowCount = 0
            sheet1.RowCount += add_com_num

            For i As Int32 = 0 To sheet1.RowCount - 1
                ' Each row gets its own combo cell type, and VCcomSet runs the computer query
                ' again for every row.
                Dim ct As New FarPoint.Win.Spread.CellType.ComboBoxCellType
                ct.Items = VCcomSet()
                sheet1.Cells(i, sheet1.Columns("설정컴퓨터").Index).CellType = ct
            Next

            sheet1 = Nothing
        Else
            Msg("숫자를 입력해 주세요!!", MessageBoxButtons.OK, 1, "")
        End If

    End Sub

    Private Function VCcomSet() As String()
        Dim Sql As String = " SELECT computer_name FROM computer ORDER BY computer_name ASC "
        Dim dt As DataTable = My_SELECT(myCon, Sql, WSREC.DBDir)

        Dim computerName As String()
        ' The array is sized to the row count, so an empty table gives an empty array. i starts at
        ' 0 by default.
        ReDim Preserve computerName(dt.Rows.Count - 1)

        Dim i As Integer
        For Each dr As DataRow In dt.Rows
            computerName(i) = Trim(dr("computer_name") & "")
            i += 1
        Next
        Return computerName
    End Function

    Private Sub sprVCListShow()

        With sprVoiceCall.Sheets(0)
            ' Rows are cleared before loading so that a reload after a delete leaves no stale
            ' rows.
            .RowCount = 0
            Dim dataList = BaseListData.GetList("bl_code, bl_myung", "AND bl_gubun = 'VCall'")
            If dataList.Count <> 0 Then
                .RowCount = dataList.Count
                Dim i As Integer
                For Each d In dataList
                    Dim ct As New FarPoint.Win.Spread.CellType.ComboBoxCellType
                    ct.Items = VCcomSet()
                    .Cells(i, .Columns("설정컴퓨터").Index).CellType = ct
                    ' bl_code is shown as the combo's text and bl_myung as the room list.
                    .Cells(i, .Columns("설정컴퓨터").Index).Text = d.code
                    .Cells(i, .Columns("진료실").Index).Value = d.myung
                    i += 1
                Next
            End If
        End With

    End Sub

    Private Sub sprJRlistShow()

        With sprJRforVC.Sheets(0)

            Dim WhereDr As String = DoctorData.GetWhereSql_InDoctor(Date.Now.ToString("yyyyMMdd"), Nothing)

            Dim dataList As List(Of DoctorModel) = DoctorData.GetList("doctor_code, doctor_myung", $"{WhereDr} AND doctor_etc3 <> '1' ORDER BY doctor_code")
            If dataList.Count > 0 Then
                .RowCount = dataList.Count
                ' Starting at -1 and incrementing before use puts the first doctor in row 0.
                Dim i As Integer = -1
                For Each d In dataList
                    i += 1
                    .Cells(i, .Columns("코드").Index).Value = d.code
                    .Cells(i, .Columns("진료실").Index).Value = d.myung
                Next
            End If

        End With
    End Sub

    Private Sub sprJRforVC_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprJRforVC.CellDoubleClick
        Dim sheet As SheetView = sprJRforVC.ActiveSheet

        Dim code As String = sheet.Cells(e.Row, sheet.Columns("코드").Index).Value
        sheet = Nothing

        sheet = sprVoiceCall.ActiveSheet

        ' A non-empty room cell gets the code after a comma. For example, "A01" followed by a
        ' double-click on B02 becomes "A01, B02". An empty cell just receives the code.
        If sheet.Cells(sheet.ActiveRowIndex, sheet.Columns("진료실").Index).Value <> "" Then
            sheet.Cells(sheet.ActiveRowIndex, sheet.Columns("진료실").Index).Value += ", " & code

        Else
            sheet.Cells(sheet.ActiveRowIndex, sheet.Columns("진료실").Index).Value += code

        End If
        sheet = Nothing
    End Sub

    Private Sub 줄삭제ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 줄삭제ToolStripMenuItem.Click

        Dim sheet As SheetView = sprVoiceCall.ActiveSheet

        Dim str_computer As String = sheet.Cells(sheet.ActiveRowIndex, sheet.Columns("설정컴퓨터").Index).Value
        Dim str_jinRoom As String = sheet.Cells(sheet.ActiveRowIndex, sheet.Columns("진료실").Index).Value

        ' The delete uses the active row's current cell values as its key, so edits to that row
        ' made since loading are what get matched.
        clsBaseList.Delete("VCall", str_computer, str_jinRoom)

        Msg("해당 컴퓨터의 설정이 삭제되었습니다.", MessageBoxButtons.OK, 1, "")

        ' Reloading rebuilds the grid from storage, which also discards unsaved edits in other
        ' rows.
        sprVCListShow()

        sheet = Nothing

    End Sub

    Private Sub sprVoiceCall_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprVoiceCall.CellClick
        Dim sheet As SheetView = sprVoiceCall.Sheets(0)

        ' The menu opens only for a right click when the grid has rows, so a delete always has an
        ' active row to act on.
        If e.Button = MouseButtons.Right AndAlso sheet.RowCount <> 0 Then
            ' The right-clicked cell becomes active, so deletion acts on that row. A column header
            ' keeps the active row.
            If Not e.ColumnHeader Then sheet.SetActiveCell(e.Row, e.Column)
            ContextMenuStrip1.Show(Cursor.Position)

        End If


    End Sub


End Class
