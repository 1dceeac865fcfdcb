' This form loads billable items from a pair of joined tables, lets the user attach a standard
' code and an exclusion flag to each row, and writes the rows back. firstSetting fills the combos,
' the date and the Y/H option. Both Seek and Save reload through listLoad, which has
' selRecordSetting copy the controls into selR and then has bigupCodeList build the query and fill
' the grid through spreadInsert. Save reads each row back with spreadToType and passes it to
' ysTableUpdate. Columns are found by header key, so spreadInsert and spreadToType must use the
' same keys and the same "code name" cell format.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports pelnodexModComSpread
Imports pelnodexModCommon
Public Class frmNhicBigupCode
    ''' <summary>
    ''' Passed unchanged to the mapping dialog opened by codeMatchShow.
    ''' </summary>
    Public busrR As pelnodexVarSetup.clsVarSetup.userRecord

    ''' <summary>
    ''' Filter snapshot read by bigupCodeList, so selRecordSetting must fill it before every load.
    ''' </summary>
    Private selR As selectRecord
    Private formLoading As Boolean

    ''' <summary>
    ''' Always returns True; formLoading is True only while the controls below are being set up.
    ''' </summary>
    Public Function firstSetting() As Boolean
        modComSpread.SpreadSetCursor(Me)

        formLoading = True
        yakguComboSet()
        processComboSet()

        ' This date becomes selR.Ymd, the cutoff that bigupCodeList compares with ys_jungji.
        dtpYmd.Value = Format(Now, "yyyy-MM-dd")

        ' The Y/H choice is shown only when WSREC.HanbangYn is set; otherwise the Y option is
        ' forced, so queries use the ys/yj tables.
        If WSREC.HanbangYn = True Then
            grpYH.Visible = True
            If WSREC.HanLocalYn = True Then
                optH.Checked = True
            Else
                optY.Checked = True
            End If
        Else
            optY.Checked = True
        End If

        formLoading = False

        firstSetting = True
    End Function

    Private Sub yakguComboSet()
        cmbYakgu.Items.Clear()
        ' Each label starts with its one-character value, because the grid shows "code name" text
        ' and spreadToType keeps only the first character.
        csCombo.ItemsAdd(cmbYakgu, "0 전체", "0")
        csCombo.ItemsAdd(cmbYakgu, "1 수가", "1")
        csCombo.ItemsAdd(cmbYakgu, "3 약가", "3")
        csCombo.ItemsAdd(cmbYakgu, "8 재료대", "8")
        cmbYakgu.Text = cmbYakgu.Items(0).ToString
    End Sub

    Private Sub processComboSet()
        cmbProcess.Items.Clear()
        csCombo.ItemsAdd(cmbProcess, "0 미등록", "0")
        csCombo.ItemsAdd(cmbProcess, "1 보고항목", "1")
        csCombo.ItemsAdd(cmbProcess, "2 보고제외", "2")
        cmbProcess.Text = cmbProcess.Items(0).ToString
    End Sub

    ''' <summary>
    ''' One handler serves three buttons and picks the action by the upper-cased Tag, so each
    ''' button's Tag must be SAVE, PRINT or EXCEL. All controls are disabled while the action runs.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click, btnPrint.Click, btnExcel.Click
        Call buttonEnabled(False)
        Select Case UCase(sender.tag)
            Case "SAVE"
                ' The grid is reloaded only when the save ran; an empty grid returns False and is
                ' left as it is.
                If bigupMatchSave() = True Then
                    Call listLoad()
                End If
            Case "PRINT"
                clsSpreadPrint.SpreadEasyPrint(sprList, 0, "건강보험공단 비급여보고 - 코드매핑",
                    "출력일자 :" & Format(Now, "yyyy년 MM월 dd일"), "",
                    "Page : /p///pc", True, PrintHeader.Show, PrintHeader.Show, False)
            Case "EXCEL"
                SaveExcel("비급여보고_미매핑리스트", sprList, False, True, True)
        End Select
        Call buttonEnabled(True)
    End Sub

    ''' <summary>
    ''' Rebuilds a record from a grid row and keeps only the leading code character of the display
    ''' cells. A blank Subject or Gubun becomes "0" because both "" and " " sort below "1"; for
    ''' example, "2 xyz" gives "2" and "" gives "0".
    ''' </summary>
    Private Function spreadToType(Row As Long) As bigupCodeRecord
        spreadToType = New bigupCodeRecord
        spreadToType.Initialize()
        With sprList.ActiveSheet
            spreadToType.YH = IIf(Trim(.Cells(Row, .Columns("양/한방").Index).Value) = "한방", "H", "Y")
            spreadToType.ysCode = Trim(.Cells(Row, .Columns("코드").Index).Value)
            spreadToType.yCode = Trim(.Cells(Row, .Columns("전산코드").Index).Value)
            spreadToType.ysName = Trim(.Cells(Row, .Columns("명칭").Index).Value)
            spreadToType.Yakgu = Strings.Left(.Cells(Row, .Columns("코드구분").Index).Value, 1)
            spreadToType.exGubun = Strings.Left(.Cells(Row, .Columns("보고여부").Index).Value, 1)
            ' CBool needs the checkbox cell to hold a value that converts to Boolean.
            spreadToType.Exception = IIf(CBool(.Cells(Row, .Columns("제외").Index).Value), "1", "0")

            spreadToType.Code = Trim(.Cells(Row, .Columns("표준코드").Index).Value)
            spreadToType.Name = Trim(.Cells(Row, .Columns("표준코드명칭").Index).Value)
            spreadToType.Subject = Strings.Left(.Cells(Row, .Columns("보고분야").Index).Value, 1)
            If Trim(spreadToType.Subject) < "1" Then spreadToType.Subject = "0"
            spreadToType.Gubun = Strings.Left(.Cells(Row, .Columns("코드구분(진료유형)").Index).Value, 1)
            If Trim(spreadToType.Gubun) < "1" Then spreadToType.Gubun = "0"
        End With
    End Function

    ''' <summary>
    ''' Under process "2" every row is written. Otherwise a row is skipped when its standard code is
    ''' empty and it is not excluded. For example, code "" with Exception "0" is skipped, while code
    ''' "" with Exception "1" is saved as an exclusion.
    ''' </summary>
    Private Function bigupMatchSave() As Boolean
        Dim Row As Integer
        Dim mR As bigupCodeRecord
        Dim mProcess As String

        ' The mode is read from the combo, not from selR, so changing the combo after Seek changes
        ' which rows the save skips.
        mProcess = CStr(csCombo.SelectedValue(cmbProcess, 0))
        If Trim(mProcess) <> "1" And Trim(mProcess) <> "2" Then
            mProcess = "0"
        End If

        With sprList.ActiveSheet
            If .GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
                bigupMatchSave = False
                Exit Function
            End If

            Call buttonEnabled(False)

            For Row = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                mR = spreadToType(Row)
                If Trim(mProcess) = "2" Then
                Else
                    If Trim(mR.Code) = "" And Trim(mR.Exception) <> "1" Then GoTo NextRow
                End If
                ' The Hanbang argument comes from the row's "양/한방" text, which spreadToType turns
                ' into "H" or "Y".
                Call ysTableUpdate(mR.ysCode, mR.Exception, mR.Code, mR.Subject, mR.Gubun, mR.Name, IIf(UCase(mR.YH) = "H", True, False))
NextRow:
            Next Row
            Call buttonEnabled(True)

            .SetActiveCell(0, 0)

            bigupMatchSave = True
        End With
    End Function

    Private Sub buttonEnabled(nEnabled As Boolean)
        btnSeek.Enabled = nEnabled
        btnExit.Enabled = nEnabled
        btnSave.Enabled = nEnabled
        btnPrint.Enabled = nEnabled
        btnExcel.Enabled = nEnabled
        dtpYmd.Enabled = nEnabled
        grpYH.Enabled = nEnabled
        cmbYakgu.Enabled = nEnabled
        cmbProcess.Enabled = nEnabled
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicBigupCode_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Normalizes the filter: any Yakgu other than 1, 3 or 8 becomes "0", and any Process other
    ''' than 1 or 2 becomes "0". These "0" values match the Case Else branches in bigupCodeList.
    ''' </summary>
    Private Function selRecordSetting(ByRef oselR As selectRecord) As Boolean
        Call oselR.Initialize()

        With selR
            .YH = IIf(optH.Checked = True, "H", "Y")
            .Ymd = Format(dtpYmd.Value, "yyyyMMdd")
            .Yakgu = CStr(csCombo.SelectedValue(cmbYakgu, 0))
            If Trim(.Yakgu) <> "1" And Trim(.Yakgu) <> "3" And Trim(.Yakgu) <> "8" Then .Yakgu = "0"

            .Process = CStr(csCombo.SelectedValue(cmbProcess, 0))
            If Trim(.Process) <> "1" And Trim(.Process) <> "2" Then .Process = "0"
        End With

        selRecordSetting = True
    End Function

    ''' <summary>
    ''' Returns False only if selRecordSetting fails. The result of bigupCodeList is ignored, so an
    ''' empty query still returns True and leaves an empty grid.
    ''' </summary>
    Private Function listLoad() As Boolean
        If selRecordSetting(selR) = False Then
            listLoad = False
            Exit Function
        End If

        Call buttonEnabled(False)

        Call bigupCodeList()

        Call buttonEnabled(True)

        listLoad = True
    End Function

    ''' <summary>
    ''' Code fields are written as "code name", with the name looked up by the NameSeek helpers. The
    ''' checkbox is checked only when Exception is "1".
    ''' </summary>
    Private Sub spreadInsert(Row As Integer, ByRef obcR As bigupCodeRecord)
        With sprList.ActiveSheet
            .Cells(Row, .Columns("양/한방").Index).Value = IIf(UCase(obcR.YH) = "H", "한방", "양방")
            .Cells(Row, .Columns("코드").Index).Value = obcR.ysCode
            .Cells(Row, .Columns("전산코드").Index).Value = obcR.yCode
            .Cells(Row, .Columns("명칭").Index).Value = obcR.ysName
            .Cells(Row, .Columns("코드구분").Index).Value = obcR.Yakgu & " " & byakguNameSeek(obcR.Yakgu)
            .Cells(Row, .Columns("보고여부").Index).Value = obcR.exGubun & " " & exnhicGubunNameSeek(obcR.exGubun)
            .Cells(Row, .Columns("제외").Index).Value = IIf(Trim(obcR.Exception) = "1", True, False)

            .Cells(Row, .Columns("표준코드").Index).Value = obcR.Code
            .Cells(Row, .Columns("표준코드명칭").Index).Value = obcR.Name
            .Cells(Row, .Columns("보고분야").Index).Value = obcR.Subject & " " & nhicSubjectNameSeek(obcR.Subject)
            .Cells(Row, .Columns("코드구분(진료유형)").Index).Value = obcR.Gubun & " " & nhicGubunNameSeek(obcR.Gubun)
        End With
    End Sub

    ''' <summary>
    ''' The grid and the progress bar are cleared before the query, so an empty result leaves
    ''' nothing from the previous load. The "H" choice switches to the hys/hyj tables.
    ''' </summary>
    Private Function bigupCodeList() As Boolean
        Dim myDt As DataTable = Nothing
        Dim mySQL As String
        Dim Row As Integer = -1
        Dim bigupR As bigupCodeRecord
        bigupR = New bigupCodeRecord
        Dim mR As bigupMatchCodeRecord
        mR = New bigupMatchCodeRecord

        Dim myCnt As Integer
        Dim i As Integer
        Dim YTable As String
        Dim JTable As String

        With sprList.ActiveSheet
            If .RowCount > 0 Then
                .RemoveRows(0, .RowCount)
            End If
            .RowCount = 0
        End With
        Bar.Value = 0
        Bar.Text = ""

        YTable = IIf(UCase(selR.YH) = "H", "hys", "ys")
        JTable = IIf(UCase(selR.YH) = "H", "hyj", "yj")

        mySQL = " SELECT s.ys_code, j.jk_ycode, j.jk_kormyung, s.ys_yakgu, s.ys_etc23, s.ys_etc24, s.ys_etc25 FROM " & YTable & " s "
        mySQL = mySQL & vbLf & " INNER JOIN " & JTable & " j ON s.ys_code = j.ys_code "
        ' Mode "0" limits rows to jk_bogu 1 or 3, while modes 1 and 2 put no limit on that column.
        Select Case Trim(selR.Process)
            Case "1", "2"
                mySQL = mySQL & vbLf & " WHERE 1=1 "
            Case Else
                mySQL = mySQL & vbLf & " WHERE j.jk_bogu IN ( '1', '3' ) "
        End Select
        Select Case Trim(selR.Yakgu)
            Case "1", "3", "8"
                mySQL = mySQL & vbLf & " AND s.ys_yakgu = '" & selR.Yakgu & "' "
            Case Else
                mySQL = mySQL & vbLf & " AND s.ys_yakgu IN ( '1', '3', '8' ) "
        End Select
        ' ys_etc23 selects the mode: '1', '2', or anything sorting below '1', which includes
        ' blank.
        Select Case Trim(selR.Process)
            Case "1"
                mySQL = mySQL & vbLf & " AND s.ys_etc23 = '1' "
            Case "2"
                mySQL = mySQL & vbLf & " AND s.ys_etc23 = '2' "
            Case Else
                mySQL = mySQL & vbLf & " AND s.ys_etc23 < '1' "
        End Select

        ' A row with ys_jungji set is kept only if that value sorts strictly after Ymd as yyyyMMdd
        ' text, so a value equal to the chosen date is dropped.
        mySQL = mySQL & vbLf & " AND ( s.ys_jungji = '' OR ( s.ys_jungji <> '' AND s.ys_jungji > '" & selR.Ymd & "' ) ) "
        mySQL = mySQL & vbLf & " ORDER BY s.ys_code ASC "

        myDt = My_SELECT(myCon, mySQL, WSREC.DBDir)
        If myDt.Rows.Count < 1 Then
            myDt.Dispose()
            myDt = Nothing
            bigupCodeList = False
            Exit Function
        End If

        Dim tyguName As String

        i = 0
        myCnt = myDt.Rows.Count
        ' The row count is preset to the result size; Row starts at -1, so the first insert lands
        ' in row 0.
        sprList.ActiveSheet.RowCount = myCnt

        For Each dr As DataRow In myDt.Rows
            ' Lets the progress bar repaint; the caller has already disabled the buttons, so they
            ' cannot start another action meanwhile.
            Application.DoEvents()
            i = i + 1

            tyguName = Trim(dr("ys_etc25") & "")

            bigupR.Initialize()
            bigupR.YH = selR.YH
            bigupR.ysCode = Trim(dr("ys_code") & "")
            bigupR.yCode = Trim(dr("jk_ycode") & "")
            bigupR.ysName = Trim(dr("jk_kormyung") & "")
            bigupR.Yakgu = Trim(dr("ys_yakgu") & "")

            bigupR.exGubun = Trim(dr("ys_etc23") & "")
            bigupR.Code = Trim(dr("ys_etc24") & "")

            ' Rows whose exGubun sorts below "1" take their mapping from bigupMatchCodeCheck,
            ' keyed by yCode and Yakgu. If that check fails, Code keeps its ys_etc24 value and the
            ' other fields stay initialized.
            If Trim(bigupR.exGubun) < "1" Then
                If bigupMatchCodeCheck(mR, bigupR.yCode, bigupR.Yakgu, False) = True Then
                    bigupR.Code = mR.Code
                    bigupR.Name = mR.Name
                    bigupR.Exception = mR.Exception
                    bigupR.Subject = mR.Subject
                    bigupR.Gubun = mR.Gubun
                End If
            Else
                ' Other rows unpack ys_etc25 by position: character 1 is Subject, character 2 is
                ' Gubun, and the rest is Name. For example, "12abc" gives Subject "1", Gubun "2"
                ' and Name "abc". Exception is "1" only when exGubun is "2".
                bigupR.Name = Trim(Mid(tyguName, 3))
                bigupR.Exception = IIf(Trim(bigupR.exGubun) = "2", "1", "0")
                bigupR.Subject = Strings.Left(tyguName, 1)
                bigupR.Gubun = Mid(tyguName, 2, 1)
            End If

            Row = Row + 1
            Call spreadInsert(Row, bigupR)

            ' Percentage of rows done; for example, i = 3 of myCnt = 12 gives 25.
            Bar.Value = (i / myCnt * 100)
            Bar.Text = Bar.Value & " %"
        Next

        myDt.Dispose()
        myDt = Nothing
        bigupCodeList = True
    End Function

    ''' <summary>
    ''' Menu items are dispatched by the numeric Tag: 0 checks every row and 1 unchecks every row.
    ''' Tag 3 checks the target rows and 4 unchecks them, where the targets are rows with any
    ''' selected cell if a block is selected, else only the active row. Tag 2 and any other value do
    ''' nothing.
    ''' </summary>
    Private Sub mnuMenu0_Click(sender As Object, e As EventArgs) Handles mnuMenu0.Click, mnuMenu1.Click, mnuMenu3.Click, mnuMenu4.Click
        Dim mBtn As Integer
        Dim mSelected As Boolean
        Dim Row As Integer
        mBtn = Val(sender.tag)

        mSelected = False
        Row = -1

        Select Case mBtn
            Case 0
                Call allChecked(True)
                Exit Sub
            Case 1
                Call allChecked(False)
                Exit Sub
            Case 2
                Exit Sub
            Case 3, 4
                mSelected = IIf(mBtn = 3, True, False)
            Case Else
                Exit Sub
        End Select

        With sprList.ActiveSheet
            Row = .ActiveRowIndex

            If .IsBlockSelected = True Then
                Call blockChecked(mSelected)
            Else
                Call oneChecked(Row, mSelected)
            End If
        End With

    End Sub

    Private Sub allChecked(nChecked As Boolean)
        Dim Row As Integer
        With sprList.ActiveSheet
            ' GetLastNonEmptyRow gives -1 on an empty sheet, so the loop does not run.
            For Row = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                Call oneChecked(Row, nChecked)
            Next
        End With
    End Sub

    Private Sub oneChecked(Row As Integer, nChecked As Boolean)
        With sprList.ActiveSheet
            .Cells(Row, .Columns("제외").Index).Value = IIf(nChecked = True, True, False)
        End With
    End Sub

    Private Sub blockChecked(nChecked As Boolean)
        Dim Row As Long
        With sprList.ActiveSheet
            For Row = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                If selectedCellExist(Row) = True Then
                    Call oneChecked(Row, nChecked)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Scans the row's columns left to right and stops at the first selected cell.
    ''' </summary>
    Private Function selectedCellExist(Row As Integer) As Boolean
        Dim mEnabled As Boolean
        Dim Column As Long
        mEnabled = False
        With sprList.ActiveSheet
            For Column = 0 To .ColumnCount - 1
                If .IsSelected(Row, Column) = True Then
                    mEnabled = True
                    Exit For
                End If
            Next Column
        End With
        selectedCellExist = mEnabled
    End Function

    Private Sub sprList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellDoubleClick
        If e.ColumnHeader = True Then
            Exit Sub
        End If

        Call codeMatchShow(e.Row)
    End Sub

    ''' <summary>
    ''' Opens frmNhicMatchCode modally with the row's Hanbang flag and name, clearing its outputs
    ''' first. If firstSetting fails or the dialog returns an empty code, mCode stays "" and the row
    ''' is left unchanged. The exclusion checkbox is never changed here.
    ''' </summary>
    Private Sub codeMatchShow(Row As Long)
        Dim mCode As String = ""
        Dim mName As String = ""
        Dim mSubject As String = ""
        Dim mGubun As String = ""

        Dim mHanbangYn As Boolean
        Dim mSName As String
        With sprList.ActiveSheet
            mHanbangYn = IIf(UCase(.Cells(Row, .Columns("양/한방").Index).Value) = "한방", True, False)
            mSName = Trim(.Cells(Row, .Columns("명칭").Index).Value)
        End With

        Dim oSel As New frmNhicMatchCode
        oSel.busrR = busrR
        oSel.Hanbang = mHanbangYn
        oSel.Code = ""
        oSel.bName = ""
        oSel.Subject = ""
        oSel.Gubun = ""
        If oSel.firstSetting(mSName) = False Then
        Else
            Call oSel.ShowDialog()

            mCode = oSel.Code
            mName = oSel.bName
            mSubject = oSel.Subject
            mGubun = oSel.Gubun
        End If
        oSel = Nothing

        If Trim(mCode) = "" Then
            Exit Sub
        End If

        With sprList.ActiveSheet
            .Cells(Row, .Columns("표준코드").Index).Value = mCode
            .Cells(Row, .Columns("표준코드명칭").Index).Value = mName
            .Cells(Row, .Columns("보고분야").Index).Value = mSubject & " " & nhicSubjectNameSeek(mSubject)
            .Cells(Row, .Columns("코드구분(진료유형)").Index).Value = mGubun & " " & nhicGubunNameSeek(mGubun)
        End With
    End Sub

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        Call listLoad()
    End Sub

    ''' <summary>
    ''' A click on the "제외" header toggles all rows, and the header cell's Tag "C" records the
    ''' checked state. For example, Tag "" leads to checking all rows and setting "C", and the next
    ''' click unchecks them and clears the Tag. A right-click on a data cell opens the context menu
    ''' at the cursor.
    ''' </summary>
    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        If e.ColumnHeader = True Then
            Dim mChecked As Boolean = False
            With sprList.ActiveSheet
                If e.Column = .Columns("제외").Index Then
                    mChecked = IIf(UCase(.ColumnHeader.Cells(e.Row, e.Column).Tag) <> "C", True, False)
                    Call allChecked(mChecked)
                    .ColumnHeader.Cells(e.Row, e.Column).Tag = IIf(mChecked = True, "C", "")
                End If
            End With
            Exit Sub
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ctmsMenu.Show(Windows.Forms.Cursor.Position)
        End If
    End Sub

    ''' <summary>
    ''' Filter values taken from the controls; Initialize resets every field to an empty string.
    ''' </summary>
    Private Structure selectRecord
        Dim YH As String
        Dim Ymd As String
        Dim Yakgu As String
        Dim Process As String
        Public Sub Initialize()
            YH = ""
            Ymd = ""
            Yakgu = ""
            Process = ""
        End Sub
    End Structure
End Class
