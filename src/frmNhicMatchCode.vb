' Lets the user look up a standard code in the bigupbase table and pick one. Each search reads the
' effective date, the three class combo boxes and the name keywords, queries rows valid on that
' date, and lists one row per code in the spread. Each class combo fills its items only when
' dropped down, using the classes chosen above it. Double-clicking a row or pressing Enter copies
' that row into the public Code, bName, Subject and Gubun fields and closes the form, which then
' disposes itself.
Imports pelnodexModCommon
Imports pelnodexModComSpread

Public Class frmNhicMatchCode
    Public busrR As pelnodexVarSetup.clsVarSetup.userRecord
    ''' <summary>
    ''' Passed to classComboSet when the combos fill, and shown in the first column of every listed
    ''' row.
    ''' </summary>
    Public Hanbang As Boolean
    ''' <summary>
    ''' Results for the caller. They are cleared only when a row is picked, so closing with the exit
    ''' button leaves their earlier values.
    ''' </summary>
    Public Code, bName, Subject, Gubun As String
    ''' <summary>
    ''' Search criteria that listLoad gathers from the controls and bigupBaseList turns into SQL.
    ''' Name holds a ready-made SQL condition, not the raw text.
    ''' </summary>
    Private Structure selectRecord
        Dim Ymd As String
        Dim lClass As String
        Dim mClass As String
        Dim sClass As String
        Dim Name As String
        Public Sub Initialize()
            Ymd = ""
            lClass = ""
            mClass = ""
            sClass = ""
            Name = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Resets the date to today, seeds the name box and runs the first search. It always returns
    ''' True.
    ''' </summary>
    Public Function firstSetting(Optional ysName As String = "") As Boolean
        modComSpread.SpreadSetCursor(Me)
        dtpYmd.Value = Format(Now, "yyyy-MM-dd")
        txtName.Text = ysName
        listLoad()

        Return True
    End Function
    ''' <summary>
    ''' Maps a combo's Tag to the column that fills it: 1 is the middle class, 2 the small class,
    ''' and any other value the large class.
    ''' </summary>
    Private Function classFieldSeek(Index As Integer)
        Select Case Index
            Case 1
                Return "bb_mclass"
            Case 2
                Return "bb_sclass"
            Case Else
                Return "bb_lclass"
        End Select
    End Function

    Private Sub cmbLClass_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLClass.SelectedIndexChanged,
                                                                                         cmbMClass.SelectedIndexChanged, cmbSClass.SelectedIndexChanged
        listLoad()
    End Sub
    Private Sub cmbLClass_DropDown(sender As Object, e As EventArgs) Handles cmbLClass.DropDown, cmbMClass.DropDown, cmbSClass.DropDown
        Dim mClass, sClass As String
        Dim Index As Integer
        Dim obj As Object

        mClass = ""
        sClass = ""
        ' Each combo's Tag gives its level: 0 is large, 1 middle, 2 small.
        Index = Val(sender.tag)
        Select Case Index
            Case 1
                obj = cmbMClass
                mClass = Trim(cmbLClass.Text)
            Case 2
                obj = cmbSClass
                mClass = Trim(cmbLClass.Text)
                sClass = Trim(cmbMClass.Text)
            Case Else
                obj = cmbLClass
        End Select

        classComboSet(obj, classFieldSeek(Index), Hanbang, mClass, sClass)
        ' Dropping down a higher level clears the lower combos' items, so they refill from the new
        ' parent when they are next dropped down.
        Select Case Index
            Case 0
                cmbMClass.Items.Clear()
                cmbSClass.Items.Clear()
            Case 1
                cmbSClass.Items.Clear()
        End Select
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicMatchCode_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a quoted literal, e.g. O'K
    ''' becomes O''K.
    ''' </summary>
    Private Function sqlText(value As String) As String
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Builds one LIKE per space-separated word, all joined with AND, so every word must appear.
    ''' "ab cd" gives bb_name LIKE '%ab%' AND bb_name LIKE '%cd%'. Two spaces in a row give an empty
    ''' word, whose '%%' pattern matches any non-null name.
    ''' </summary>
    Private Function seekNameSqlMaking(Name As String) As String
        Dim sArr() As String
        Dim nStr As String = ""
        Dim Str As String
        Dim rtnStr As String
        Dim lp As Integer
        If Trim(Name) = "" Then Return ""

        sArr = Split(Name, " ")
        nStr = ""
        For lp = 0 To UBound(sArr)
            Str = " bb_name LIKE '%" & sqlText(sArr(lp)) & "%' "
            nStr = IIf(Trim(nStr) = "", Str, nStr & " AND " & Str)
        Next
        rtnStr = nStr

        Return rtnStr
    End Function
    Private Sub buttonEnabled(nEnabled As Boolean)
        pnlSelect.Enabled = nEnabled
        pnlCenter.Enabled = nEnabled
    End Sub
    Private Function listLoad() As Boolean
        Dim sR As New selectRecord
        Dim sCnt As Integer
        sR.Initialize()
        sR.Ymd = Format(dtpYmd.Value, "yyyyMMdd")
        ' Turns each Chr(2) in the combo text into a line feed before trimming, so these values
        ' differ from the raw text.
        sR.lClass = Trim(Replace(cmbLClass.Text, Chr(2), vbLf))
        sR.mClass = Trim(Replace(cmbMClass.Text, Chr(2), vbLf))
        sR.sClass = Trim(Replace(cmbSClass.Text, Chr(2), vbLf))
        sR.Name = seekNameSqlMaking(txtName.Text)

        With sprList.ActiveSheet
            ' Empties the spread first, so a search that finds nothing leaves the list blank.
            sCnt = .RowCount
            If sCnt > 0 Then .RemoveRows(0, sCnt)
            .RowCount = 0
        End With

        ' The panels stay disabled while the query runs and populates the grid.
        buttonEnabled(False)
        listLoad = bigupBaseList(sR)
        buttonEnabled(True)
    End Function

    Private Function bigupBaseList(oselR As selectRecord) As Boolean
        Dim oDt As DataTable
        Dim SqlStr, lCode As String
        Dim Row, Cnt, sCnt As Integer
        Dim obbR As bigupBaseRecord
        lCode = ""
        Row = 0 : sCnt = -1
        Bar.Value = 0 : Bar.Text = ""

        SqlStr = " SELECT * FROM bigupbase "
        ' Dates are yyyyMMdd strings, so string comparison keeps only rows whose bb_ymd to bb_eymd
        ' range holds the chosen day.
        SqlStr += vbLf & " WHERE bb_ymd <= '" & oselR.Ymd & "' "
        SqlStr += vbLf & " AND bb_eymd >= '" & oselR.Ymd & "' "
        ' The filters nest: the middle class counts only when a large class is set, and the small
        ' class only when a middle class is also set.
        If Trim(oselR.lClass) <> "" Then
            SqlStr += vbLf & " AND bb_lclass = '" & sqlText(oselR.lClass) & "' "
            If Trim(oselR.mClass) <> "" Then
                SqlStr += vbLf & " AND bb_mclass = '" & sqlText(oselR.mClass) & "' "
                If Trim(oselR.sClass) <> "" Then
                    SqlStr += vbLf & " AND bb_sclass = '" & sqlText(oselR.sClass) & "' "
                End If
            End If
        End If
        ' Already escaped by seekNameSqlMaking, so it is appended as is.
        If Trim(oselR.Name) <> "" Then SqlStr += vbLf & " AND " & oselR.Name & " "

        ' Within each code, the row with the latest start date comes first, and that is the row
        ' the loop below keeps.
        SqlStr += vbLf & " ORDER BY bb_code ASC, bb_ymd DESC "

        oDt = My_SELECT(myCon, SqlStr, WSREC.DBDir)
        If oDt.Rows.Count < 1 Then
            oDt.Dispose() : oDt = Nothing
            Return False
        End If

        Cnt = oDt.Rows.Count
        ' The row count includes every duplicate, so rows past the last distinct code stay blank.
        sprList.ActiveSheet.RowCount = Cnt

        For Each dRow As DataRow In oDt.Rows
            obbR = bbReadFromRs(dRow)
            ' Keeps only the first row of each code. Later rows with the same trimmed code only
            ' advance the progress bar.
            If Trim(lCode) <> Trim(obbR.Code) Then
                lCode = Trim(obbR.Code)
                sCnt += 1
                spreadInsert(sCnt, obbR)
            End If
            Row += 1
            ' Percentage of rows read, e.g. row 25 of 200 gives 12.5, which is rounded when
            ' assigned to Value.
            Bar.Value = (Row / Cnt) * 100
            Bar.Text = CStr(Bar.Value) & " %"
        Next

        oDt.Dispose() : oDt = Nothing
        Return True
    End Function
    Private Sub spreadInsert(Row As Integer, obbR As bigupBaseRecord)

        With sprList.ActiveSheet
            .Cells(Row, .Columns("양/한방").Index).Value = IIf(Hanbang, "한방", "양방")
            .Cells(Row, .Columns("표준코드").Index).Value = obbR.Code
            .Cells(Row, .Columns("명칭").Index).Value = obbR.Name
            ' Stores the code, a space and its name. codeInsert later takes back only the first
            ' character.
            .Cells(Row, .Columns("보고분야").Index).Value = obbR.Subject & " " & nhicSubjectNameSeek(obbR.Subject)
            .Cells(Row, .Columns("코드구분(진료유형)").Index).Value = obbR.Gubun & " " & nhicGubunNameSeek(obbR.Gubun)
            .Cells(Row, .Columns("중분류").Index).Value = obbR.lClass
            .Cells(Row, .Columns("소분류").Index).Value = obbR.mClass
            .Cells(Row, .Columns("세부분류").Index).Value = obbR.sClass
        End With
    End Sub
    Private Sub sprList_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellDoubleClick
        If e.ColumnHeader = True Then Exit Sub
        If codeInsert(e.Row) = False Then Exit Sub
    End Sub
    ''' <summary>
    ''' Copies the row into the public result fields and closes the form. It returns False without
    ''' closing when the row has no code, as blank trailing rows do.
    ''' </summary>
    Private Function codeInsert(Row As Integer)
        Code = "" : bName = "" : Subject = "" : Gubun = ""
        With sprList.ActiveSheet
            Code = Trim(.Cells(Row, .Columns("표준코드").Index).Value)
            If Trim(Code) = "" Then Return False
            bName = Trim(.Cells(Row, .Columns("명칭").Index).Value)
            ' Only the first character is taken, so the code comes back whole only while codes are
            ' one character long.
            Subject = Strings.Left(.Cells(Row, .Columns("보고분야").Index).Value, 1)
            Gubun = Strings.Left(.Cells(Row, .Columns("코드구분(진료유형)").Index).Value, 1)
        End With

        ' Closing raises FormClosed, which disposes the form. Callers read the public fields, not
        ' the controls.
        Me.Close()
        Return True
    End Function

    Private Sub txtName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
        Select Case e.KeyCode
            ' Key code 13 is Enter, so pressing Enter in the name box runs the search.
            Case 13
                listLoad()
        End Select
    End Sub

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        listLoad()
    End Sub

    Private Sub frmNhicMatchCode_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtName.Focus()
    End Sub

    ''' <summary>
    ''' Both DialogKey and KeyDown send Enter to codeInsert for the active row.
    ''' </summary>
    Private Sub sprList_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles sprList.DialogKey
        With sprList.ActiveSheet
            Select Case e.KeyCode
                Case Keys.Enter
                    If codeInsert(.ActiveRowIndex) = False Then Exit Sub
            End Select
        End With
    End Sub
    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown
        With sprList.ActiveSheet
            Select Case e.KeyCode
                Case Keys.Enter
                    If codeInsert(.ActiveRowIndex) = False Then Exit Sub
            End Select
        End With
    End Sub
    Private Sub sprList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick

    End Sub
End Class
