' Lists the rows of an error table of codes that have no standard-code mapping in a spreadsheet
' grid, and lets the user either tick them as excluded or pick a standard code for each through a
' matching dialog. When the form is shown, listLoad reads the table, merges in any mapping that
' already exists, and writes each record through spreadInsert. Save reads every row back through
' spreadInsert's inverse, spreadToType. It writes each mapped or excluded row through
' ysTableUpdate, removes that row from the error table, and then reloads the grid. The caller must
' set errTable, and busrR if the dialog needs it, before the form is shown.
Option Strict Off
Option Explicit On

Imports pelnodexModCommon.modCommon
Imports pelnodexModCommon.clsCalcModule
Imports pelnodexModComSpread.modComSpread
Imports pelnodexControls
Imports FarPoint.Win.Spread
Imports pelnodexModComSpread.clsSpreadPrint
Imports pelnodexVarSetup.clsVarSetup
Imports elveNix.modNhicBigupStructure

Public Class frmNhicBigupError
    ''' <summary>
    ''' Used here only to hand on to the frmNhicMatchCode dialog.
    ''' </summary>
    Public busrR As userRecord
    ''' <summary>
    ''' Table name inside the test schema that listLoad reads and bigupMatchSave deletes from.
    ''' </summary>
    Public errTable As String

    ''' <summary>
    ''' Only prepares the grid cursor and always returns True; the data loads later, on Shown.
    ''' </summary>
    Public Function firstSetting() As Boolean
        SpreadSetCursor(Me)
        Return True
    End Function

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicBigupError_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Clears the grid and the progress bar first, so on an empty table it returns False and leaves
    ''' an empty grid with the buttons untouched.
    ''' </summary>
    Private Function listLoad() As Boolean
        Dim sSql As String
        Dim dt As DataTable
        Dim yRec As bigupCodeRecord = Nothing
        Dim mRec As bigupMatchCodeRecord = Nothing
        Dim jCount As Integer, j As Integer
        Dim Row As Integer = -1

        With sprList.ActiveSheet
            If .RowCount > 0 Then
                .RemoveRows(0, .RowCount)
            End If
            .RowCount = 0
        End With

        Bar.Value = 0
        Bar.Text = ""

        ' Doubling each backtick keeps the whole name inside the quoted identifier, e.g. a`b
        ' becomes `a``b`.
        sSql = " SELECT * FROM test.`" & Replace(errTable, "`", "``") & "` "
        sSql = sSql & vbLf & " ORDER BY bel_yh, bel_yscode "
        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count < 1 Then
            dt.Dispose()
            dt = Nothing
            Return False
        End If

        '세팅
        buttonEnabled(False)

        j = 0
        jCount = dt.Rows.Count
        ' Rows are sized up front so spreadInsert fills existing rows; Row starts at -1 and is
        ' raised before each insert, so the first record lands in row 0.
        sprList.ActiveSheet.RowCount = jCount

        For Each RSet As DataRow In dt.Rows
            '명세서가져오기'
            Application.DoEvents()

            yRec = belReadFromRs(RSet)

            ' An existing mapping overrides the error-table values; the last argument is True when
            ' YH is "H" in any case.
            If bigupMatchCodeCheck(mRec, yRec.yCode, yRec.Yakgu, IIf(UCase(yRec.YH) = "H", True, False)) = True Then
                yRec.Exception = mRec.Exception
                yRec.Code = mRec.Code
                yRec.Name = mRec.Name
                yRec.Subject = mRec.Subject
                yRec.Gubun = mRec.Gubun
            End If

            Row = Row + 1
            spreadInsert(Row, yRec)

            j = j + 1
            ' Share of rows done so far, e.g. the 2nd of 4 rows gives 50.
            Bar.Value = j / jCount * 100
            Bar.Text = Bar.Value & " %"
        Next

        dt.Dispose()
        dt = Nothing

        Call buttonEnabled(True)
        Return True
    End Function

    ''' <summary>
    ''' Columns are found by header text, so their order can change. A row with no standard code
    ''' gets only the exclusion checkbox; a row with one gets the four standard-code columns
    ''' instead.
    ''' </summary>
    Private Sub spreadInsert(Row As Integer, obcR As bigupCodeRecord)
        With sprList.ActiveSheet
            .Cells(Row, .Columns("양/한방").Index).Value = IIf(UCase(obcR.YH) = "H", "한방", "양방")
            .Cells(Row, .Columns("코드").Index).Value = obcR.ysCode
            .Cells(Row, .Columns("전산코드").Index).Value = obcR.yCode
            .Cells(Row, .Columns("명칭").Index).Value = obcR.ysName
            ' Stored as "code name"; spreadToType takes back only the first character, so these
            ' codes are expected to be one character long.
            .Cells(Row, .Columns("코드구분").Index).Value = obcR.Yakgu & " " & byakguNameSeek(obcR.Yakgu)
            If Trim(obcR.Code) = "" Then
                .Cells(Row, .Columns("제외").Index).Value = IIf(Trim(obcR.Exception) = "1", True, False)
            Else
                .Cells(Row, .Columns("표준코드").Index).Value = obcR.Code
                .Cells(Row, .Columns("표준코드명칭").Index).Value = obcR.Name
                .Cells(Row, .Columns("보고분야").Index).Value = obcR.Subject & " " & nhicSubjectNameSeek(obcR.Subject)
                .Cells(Row, .Columns("코드구분(진료유형)").Index).Value = obcR.Gubun & " " & nhicGubunNameSeek(obcR.Gubun)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Disables the exit button as well, so the form cannot be closed during a load or save.
    ''' </summary>
    Private Sub buttonEnabled(nEnabled As Boolean)
        Me.sprList.Enabled = nEnabled
        Me.btnSave.Enabled = nEnabled
        Me.btnPrint.Enabled = nEnabled
        Me.btnExcel.Enabled = nEnabled
        Me.btnExit.Enabled = nEnabled
    End Sub

    ''' <summary>
    ''' One handler serves three buttons, told apart by their Tag compared in upper case.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click, btnExcel.Click, btnPrint.Click
        Call buttonEnabled(False)

        Select Case UCase(sender.tag)
            Case "SAVE"
                If bigupMatchSave() = True Then
                    ' Reloads only after a save that ran, so rows deleted from the error table
                    ' drop out of the grid.
                    Call listLoad()
                End If
            Case "PRINT"
                Call SpreadEasyPrint(sprList, 0, "건강보험공단 비급여보고 - 미매핑코드", "출력일자 :" & Format(Now, "yyyy년 MM월 dd일"), "", "Page : /p///pc", True, PrintHeader.Show, PrintHeader.Show, False)
            Case "EXCEL"
                Call SaveExcel("비급여보고_미매핑리스트", sprList, False, True, True)
        End Select

        Call buttonEnabled(True)

    End Sub

    ''' <summary>
    ''' Inverse of spreadInsert. It turns the display text back into flags and codes, e.g. "한방"
    ''' becomes "H" and anything else becomes "Y".
    ''' </summary>
    Private Function spreadToType(Row As Integer) As bigupCodeRecord
        '변수값 초기화'
        spreadToType = Nothing
        spreadToType.Initialize()

        With sprList.ActiveSheet
            spreadToType.YH = If(Trim(.Cells(Row, .Columns("양/한방").Index).Value) = "한방", "H", "Y")
            spreadToType.ysCode = Trim(.Cells(Row, .Columns("코드").Index).Value)
            spreadToType.yCode = Trim(.Cells(Row, .Columns("전산코드").Index).Value)
            spreadToType.ysName = Trim(.Cells(Row, .Columns("명칭").Index).Value)
            spreadToType.Yakgu = Microsoft.VisualBasic.Left(.Cells(Row, .Columns("코드구분").Index).Value, 1)
            ' A ticked checkbox becomes "1" and anything else becomes "0".
            spreadToType.Exception = If(CBool(.Cells(Row, .Columns("제외").Index).Value), "1", "0")
            spreadToType.Code = Trim(.Cells(Row, .Columns("표준코드").Index).Value)
            spreadToType.Name = Trim(.Cells(Row, .Columns("표준코드명칭").Index).Value)
            spreadToType.Subject = Microsoft.VisualBasic.Left(.Cells(Row, .Columns("보고분야").Index).Value, 1)
            ' String comparison: a blank value sorts below "1" and is stored as "0", while "3" is
            ' kept as it is.
            If Trim(spreadToType.Subject) < "1" Then spreadToType.Subject = "0"
            spreadToType.Gubun = Microsoft.VisualBasic.Left(.Cells(Row, .Columns("코드구분(진료유형)").Index).Value, 1)
            If Trim(spreadToType.Gubun) < "1" Then spreadToType.Gubun = "0"
        End With

    End Function

    ''' <summary>
    ''' Returns False only when the grid has no data; otherwise it returns True however many rows
    ''' were written.
    ''' </summary>
    Private Function bigupMatchSave() As Boolean
        Dim bigupYRec As bigupCodeRecord
        Dim i As Long

        With sprList.ActiveSheet
            If .GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
                Return False
            End If

            Call buttonEnabled(False)

            For i = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                bigupYRec = spreadToType(i)

                ' A row is written only if it has a standard code or is excluded. E.g. Code ""
                ' with Exception "0" is skipped and stays in the error table, while Code "" with
                ' Exception "1" is saved.
                If Not (Trim(bigupYRec.Code) = "" And Trim(bigupYRec.Exception) <> "1") Then
                    Call ysTableUpdate(bigupYRec.ysCode, bigupYRec.Exception, bigupYRec.Code, bigupYRec.Subject, bigupYRec.Gubun, bigupYRec.Name, IIf(UCase(bigupYRec.YH) = "H", True, False))
                    ' Deletion comes after the update and is keyed by YH and ysCode, so each saved
                    ' row leaves the error list on the next load.
                    Call errorTableDelete(errTable, bigupYRec.YH, bigupYRec.ysCode)
                End If
            Next
        End With

        Call buttonEnabled(True)

        Return True
    End Function

    ''' <summary>
    ''' A click on the 제외 header toggles every checkbox, and the header cell's Tag "C" remembers the
    ''' ticked state so the next click clears them all. A right click on a cell opens the context
    ''' menu.
    ''' </summary>
    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        If e.ColumnHeader = True Then
            Dim nFlag As Boolean = False
            With sprList.ActiveSheet
                If e.Column = .Columns("제외").Index Then
                    nFlag = IIf(UCase(.ColumnHeader.Cells(e.Row, e.Column).Tag) <> "C", True, False)
                    Call allChecked(nFlag)
                    .ColumnHeader.Cells(e.Row, e.Column).Tag = IIf(nFlag = True, "C", "")
                End If
            End With
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.ctmsMenu.Show(Cursor.Position)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The menu Tag selects the action: 0 ticks all, 1 clears all, 2 does nothing, and 3 or 4 ticks
    ''' or clears the selected block or the active row. A blank or non-numeric Tag reads as 0
    ''' through Val.
    ''' </summary>
    Private Sub mnuMenu0_Click(sender As Object, e As EventArgs) Handles mnuMenu0.Click, mnuMenu1.Click, mnuMenu3.Click, mnuMenu4.Click
        Dim Indexes As Integer = Val(sender.tag)
        Dim nChecked As Boolean = False
        Dim Row As Integer = -1

        Select Case Indexes
            Case 0
                Call allChecked(True)
                Exit Sub
            Case 1
                Call allChecked(False)
                Exit Sub
            Case 2
                Exit Sub
            Case 3, 4
                nChecked = IIf(Indexes = 3, True, False)

                With sprList.ActiveSheet
                    Row = .ActiveRowIndex
                    If .IsBlockSelected = True Then
                        Call blockChecked(nChecked)
                    Else
                        Call oneChecked(Row, nChecked)
                    End If
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Stops at the last row holding data, so blank rows beyond it are left as they are.
    ''' </summary>
    Private Sub allChecked(nChecked As Boolean)
        Dim i As Integer

        For i = 0 To sprList.ActiveSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data)
            Call oneChecked(i, nChecked)
        Next

    End Sub

    Private Sub oneChecked(Row As Integer, nChecked As Boolean)
        With sprList.ActiveSheet
            .Cells(Row, .Columns("제외").Index).Value = IIf(nChecked = True, True, False)
        End With
    End Sub

    ''' <summary>
    ''' A row counts as selected when any of its cells is selected, e.g. a block over columns 2 to 3
    ''' of rows 5 to 6 changes rows 5 and 6.
    ''' </summary>
    Private Sub blockChecked(nChecked As Boolean)
        Dim i As Long

        For i = 0 To sprList.ActiveSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data)
            If selectedCellExist(i) = True Then
                Call oneChecked(i, nChecked)
            End If
        Next

    End Sub

    Private Function selectedCellExist(Row As Integer) As Boolean
        Dim j As Long
        Dim nSelected As Boolean = False

        With sprList.ActiveSheet
            For j = 0 To .ColumnCount - 1
                If .IsSelected(Row, j) = True Then
                    nSelected = True
                    Exit For
                End If
            Next
        End With

        Return nSelected
    End Function

    ''' <summary>
    ''' Header double-clicks are ignored; only data cells open the matching dialog.
    ''' </summary>
    Private Sub sprList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellDoubleClick
        If e.ColumnHeader = False Then
            Call codeMatchShow(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' The dialog's outputs are cleared first, so closing it without a choice leaves nCode empty
    ''' and the row unchanged. The row name seeds the search, and the dialog only opens when its
    ''' firstSetting returns True.
    ''' </summary>
    Private Sub codeMatchShow(Row As Long)
        Dim nCode As String = "", nbName As String = "", nSubject As String = "", nGubun As String = ""

        Dim hanbang As Boolean
        Dim sName As String

        With sprList.ActiveSheet
            hanbang = IIf(UCase(.Cells(Row, .Columns("양/한방").Index).Value) = "한방", True, False)
            sName = Trim(.Cells(Row, .Columns("명칭").Index).Value)
        End With

        Dim codeShowForm As New frmNhicMatchCode

        codeShowForm.busrR = busrR
        codeShowForm.Hanbang = hanbang
        codeShowForm.Code = ""
        codeShowForm.bName = ""
        codeShowForm.Subject = ""
        codeShowForm.Gubun = ""

        If codeShowForm.firstSetting(sName) = True Then
            codeShowForm.ShowDialog()
            nCode = codeShowForm.Code
            nbName = codeShowForm.bName
            nSubject = codeShowForm.Subject
            nGubun = codeShowForm.Gubun
        End If

        codeShowForm = Nothing

        ' Changes only the grid; nothing is stored until Save, and the exclusion checkbox is left
        ' as it was.
        If Trim(nCode) <> "" Then
            With sprList.ActiveSheet
                .Cells(Row, .Columns("표준코드").Index).Value = nCode
                .Cells(Row, .Columns("표준코드명칭").Index).Value = nbName
                .Cells(Row, .Columns("보고분야").Index).Value = nSubject & " " & nhicSubjectNameSeek(nSubject)
                .Cells(Row, .Columns("코드구분(진료유형)").Index).Value = nGubun & " " & nhicGubunNameSeek(nGubun)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Loads only after the form is visible, so the progress bar can be seen filling.
    ''' </summary>
    Private Sub frmNhicBigupError_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Call listLoad()
    End Sub
End Class
