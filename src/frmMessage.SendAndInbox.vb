' Sends and receives short messages through two spreads. sprComputer lists recipients, with sheet
' 0 sending by user ID and other sheets by computer, and sprMe is the inbox. cmdOk_Click calls
' messageSending, which saves one record per checked row through MeRepository, then reloads the
' recipient list. TagMessage rebuilds the inbox from table me for UserID and COMNAME and shows the
' form. Double-clicking an inbox row fills the reply boxes and sets _gubun, which BtnAnswer_Click
' uses to choose the send type; the context menu, the Delete key and double-click all hand rows to
' MessageSave with a flag of "0" or "1".
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class frmMessage

    Inherits OfficeForm

    ''' <summary>
    ''' Returns True only after at least one repository.Save call. Each checked row of the active
    ''' recipient sheet gets its own call with the same text, so N checked rows mean N saves.
    ''' </summary>
    Public Function messageSending() As Boolean
        Dim inCount As Integer = 0
        Dim index As Integer = 0
        Dim inID As String = ""
        Dim strDate As String = ""
        Dim strTime As String = ""
        Dim chkMessage As String = ""
        Dim inNames As String = ""
        Dim outNames As String = ""

        Dim NowDate As String = ""
        Dim loopIndex As Integer = 0
        Dim nowExecNo As Integer = 0
        ' SheetIdx sets both the column layout and the send type. On sheet 0 the ID is in column 2
        ' and the name in column 3; on any other sheet the two are swapped.
        Dim SheetIdx = sprComputer.ActiveSheetIndex
        Dim inNeyong As String = ""

        NowDate = Format(Today, "yyyyMMdd")
        inNeyong = GetStr(Trim(txtNeyong1.Text))

        If Trim(inNeyong) = "" Then
            Msg("쪽지내용이 없습니다.!!" + vbNewLine + "내용을 입력 후 전송하세요.!!")
            Return False
        End If

        outNames = ""

        With sprComputer.Sheets(SheetIdx)
            ' A checked row with a blank ID is skipped and not counted. For checked IDs "A" and
            ' "B", outNames becomes "A/B" and nowExecNo becomes 2.
            For Index = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                If .Cells(Index, 0).Value <> False Then
                    If SheetIdx = CDbl("0") Then
                        inID = Trim(.Cells(Index, 2).Text)
                        If Trim(inID) = "" Then Continue For
                        inNames = Trim(.Cells(Index, 3).Text)
                    Else
                        inID = Trim(.Cells(Index, 3).Text)
                        If Trim(inID) = "" Then Continue For
                        inNames = Trim(.Cells(Index, 2).Text)
                    End If
                    nowExecNo = nowExecNo + 1

                    If Trim(outNames) = "" Then
                        outNames = inID
                    Else
                        outNames = outNames + "/" + inID
                    End If

                    Dim sendGubun As SendType
                    Dim susin As String

                    If SheetIdx = CDbl("0") Then
                        sendGubun = SendType.Id
                        If UserID?.Trim <> "" Then
                            susin = UserID
                        Else
                            susin = COMNAME
                        End If
                    Else
                        sendGubun = SendType.Computer
                        susin = COMNAME
                    End If
                    ' The sender passed to Save is bUsrR.ID for every recipient, whichever sheet
                    ' is active.
                    Dim repository = New MeRepository()
                    repository.Save(sendGubun, bUsrR.ID, inID, inNeyong)
                End If
            Next
        End With

        ' In Case 1, inNames still holds the name read from the one row that was sent, so the
        ' message shows ID and name together.
        Select Case nowExecNo
            Case 0
                Msg("대상을 먼저 선택하세요.!!")
                Return False

            Case 1
                Msg("메세지가 (" & outNames & "[" & inNames & "]) 전달되었습니다.!!!")

            Case Else
                Msg("메세지가 전달되었습니다.!!!")
        End Select

        Return True
    End Function

    ''' <summary>
    ''' Replies to the sender in txtSender with the text in txtNeyong. _gubun comes from the inbox
    ''' row opened by double-click: "1" sends by ID and any other value by computer. After saving,
    ''' TagMessage(False) rebuilds the inbox with unopened rows only.
    ''' </summary>
    Private Sub BtnAnswer_Click(sender As Object, e As EventArgs) Handles BtnAnswer.Click
        Dim msgSender As String
        Dim NowDate As String
        Dim inNeyong As String

        msgSender = Trim(Me.txtSender.Text)
        If msgSender = "" Then
            Exit Sub
        End If

        NowDate = Format(Today, "yyyyMMdd")
        inNeyong = GetStr(Trim(txtNeyong.Text))
        If Trim(inNeyong) = "" Then
            Msg("쪽지내용이 없습니다.!!" + vbNewLine + "내용을 입력 후 전송하세요.!!")
            Exit Sub
        End If

        Dim repository = New MeRepository()
        repository.Save(If(_gubun = "1", SendType.Id, SendType.Computer), bUsrR.ID, msgSender, inNeyong)

        TagMessage(False)
        txtNeyong.Text = ""
        txtNeyong.Focus()
        Dim clipboardText As String
        clipboardText = My.Computer.Clipboard.GetText
        If clipboardText <> "" Then
            My.Computer.Clipboard.SetText(clipboardText)
        End If
        Exit Sub

    End Sub


    ''' <summary>
    ''' Compares column 2 of sprMe without regard to case. Only the first match gets column 0 set to
    ''' True, and the result tells whether any row matched.
    ''' </summary>
    Private Function spreadSelect(msgSender As String) As Boolean
        Dim SearchComputer As String = ""
        Dim index As Integer = 0
        Dim findIndex As Boolean = False
        With sprMe.Sheets(0)
            For Index = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                If UCase(msgSender) = UCase(.Cells(Index, 2).Text) Then
                    .Cells(Index, 0).Value = True
                    findIndex = True
                    Exit For
                End If
            Next
        End With
        Return findIndex
    End Function

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click
        listLoad()
    End Sub

    Private Sub cmbBu_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbBu.SelectedValueChanged
        Dim buCode As String
        ' Changes raised while FormLoad is False are ignored, so no list loads happen until it
        ' turns True.
        If Me.FormLoad = False Then Exit Sub
        buCode = CStr(cmbBu.SelectedValue)
        ' Only code "11" has a sub-list; for any other code the sub-combo is cleared and disabled.
        ' The list is then reloaded for the tab chosen by caption, with "0" as the second
        ' argument.
        If buCode = "11" Then
            cmbsebu.DataSource = Nothing
            sebuCodeLoad(buCode)
            cmbsebu.Enabled = True
        Else
            cmbsebu.DataSource = Nothing
            cmbsebu.Enabled = False
        End If
        If tabGubun.SelectedTab.Text = "아이디별" Then
            UserList(buCode, "0")
        Else
            ComputerList(buCode, "0")
        End If

    End Sub
    ''' <summary>
    ''' Code "99" gets a one-entry list built in place. Code "06" matches but loads nothing, so the
    ''' data source stays as the caller left it. Code "11" loads stations, and any other code does
    ''' nothing.
    ''' </summary>
    Private Sub sebuCodeLoad(buCode As String)
        Dim retData As Dictionary(Of String, String)
        Dim NowDate As String

        If Trim(buCode) = "99" Then
            retData = New Dictionary(Of String, String)
            retData.Add("99", "99 전부서")

            cmbsebu.DataSource = New System.Windows.Forms.BindingSource(retData, Nothing)
            cmbsebu.DisplayMember = "Value"
            cmbsebu.ValueMember = "Key"
            Exit Sub
        End If

        NowDate = Format(Date.Today, "yyyyMMdd")

        Select Case Trim(buCode)
            Case "06"

            Case "11"
                comboFromStation()
        End Select
    End Sub
    Private Sub comboFromStation()
        Dim rsMaster As DataTable
        Dim sql As String
        Dim retData As Dictionary(Of String, String)

        sql = " SELECT * FROM bsbase "
        sql += " WHERE bsb_index = '1' "
        sql += " ORDER BY bsb_station ASC"
        rsMaster = My_SELECT(myCon, sql, WSREC.DBDir)

        ' With no station rows the method returns without binding, so cmbsebu keeps the Nothing
        ' data source set by cmbBu_SelectedValueChanged.
        If rsMaster.Rows.Count = 0 Then
            rsMaster = Nothing
            Exit Sub
        End If

        retData = New Dictionary(Of String, String)
        ' "00" is added first so it heads the list. Dictionary.Add throws ArgumentException if two
        ' trimmed station codes are equal or a station code is "00". The display text is the code,
        ' a space and the station name.
        retData.Add("00", "00  전 병동")
        For Each dataRows As DataRow In rsMaster.Rows
            retData.Add(Trim(dataRows("bsb_station") & ""), Trim(dataRows("bsb_station") & "") & " " & Trim(dataRows("bsb_stationname") & ""))
        Next

        cmbsebu.DataSource = New System.Windows.Forms.BindingSource(retData, Nothing)
        cmbsebu.DisplayMember = "Value"
        cmbsebu.ValueMember = "Key"
        rsMaster = Nothing
    End Sub

    Private Sub cmbBu_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbBu.KeyPress
        Dim buCode As String
        ' Chr("13") converts the string to character code 13, a carriage return. Enter moves focus
        ' to the message box, and setting KeyChar to ChrW(0) stops further handling of the key.
        If e.KeyChar = Chr("13") Then
            txtNeyong1.Focus()
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' The clicked button's Name picks the action: btnSelectS, btnAllS and btnBlockS pass "0", and
    ''' the D buttons pass "1". The whole-list loops run from the last row up to 0, so a row removed
    ''' by MessageSave never shifts a row still to be visited.
    ''' </summary>
    Private Sub MenuClick(sender As Object, e As EventArgs) Handles btnSelectS.Click, btnSelectD.Click, btnAllS.Click, btnAllD.Click, btnBlockS.Click, btnBlockD.Click

        Dim index As Integer
        Dim lastRow As Integer

        lastRow = sprMe.Sheets(0).GetLastNonEmptyRow(NonEmptyItemFlag.Data)

        With sprMe.Sheets(0)
            Select Case sender.name
                Case btnSelectS.Name
                    MessageSave(.ActiveRowIndex, "0")

                Case btnSelectD.Name
                    MessageSave(.ActiveRowIndex, "1")

                Case btnAllS.Name
                    For index = lastRow To 0 Step -1
                        MessageSave(index, "0")
                    Next

                Case btnAllD.Name
                    For index = lastRow To 0 Step -1
                        MessageSave(index, "1")
                    Next

                Case btnBlockS.Name
                    MultiBlockMessage("0")

                Case btnBlockD.Name
                    MultiBlockMessage("1")
            End Select

            ' Trailing empty rows are cut; deleted rows were already removed by MessageSave.
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        End With

    End Sub

    ''' <summary>
    ''' Reached only from the block buttons, which sprMe_CellClick enables only for a multi-row or
    ''' multi-range selection. Every row of every range is gathered; for example, ranges covering
    ''' rows 2–3 and row 7 give {2,3,7}, processed as 7, 3, 2.
    ''' </summary>
    Private Sub MultiBlockMessage(DelGubun As String)
        Dim newRow As Integer
        Dim loopIndex As Integer
        Dim selIndexs As Integer() = Nothing

        newRow = 0
        ' selIndexs starts as a single element holding 0, and the first collected row overwrites
        ' it.
        ReDim Preserve selIndexs(0)

        newRow = 0
        With sprMe.Sheets(0)
            If .SelectionCount > 0 Then
                If .SelectionCount > 1 Or .GetSelection(0).RowCount > 1 Then
                    Dim range As CellRange

                    For cnt As Integer = 0 To .SelectionCount - 1
                        range = .GetSelection(cnt)
                        For y As Integer = 0 To range.RowCount - 1
                            ReDim Preserve selIndexs(newRow)
                            selIndexs(newRow) = range.Row + y
                            newRow = newRow + 1
                        Next
                    Next
                End If
            End If

            ' Rows are handled from the bottom up, so a removed row never shifts one still to come.
            Array.Sort(selIndexs)
            loopIndex = UBound(selIndexs)
            For index As Integer = loopIndex To 0 Step -1
                MessageSave(selIndexs(index), DelGubun)
            Next

            .ClearSelection()

        End With
    End Sub

    ''' <summary>
    ''' Only column-header clicks are handled. Right-clicking header 2 or 3 shows the matching
    ''' search box, empty and focused, and hides the other box.
    ''' </summary>
    Private Sub sprComputer_CellClick(sender As Object, e As CellClickEventArgs) Handles sprComputer.CellClick
        'Case RightArea click

        If e.ColumnHeader = False Then Exit Sub

        If e.Button = MouseButtons.Right Then
            Select Case e.Column
                Case 2
                    txtUser.Text = ""
                    txtUser.Visible = True
                    txtUser.Focus()
                    txtComputer.Visible = False

                Case 3
                    txtUser.Visible = False
                    txtComputer.Text = ""
                    txtComputer.Visible = True
                    txtComputer.Focus()
            End Select
            Exit Sub
        End If

        Dim isChecked As Boolean
        Dim nowCol As Integer
        Dim nowIndex As Integer

        If e.Button = MouseButtons.Left Then
            nowIndex = sprComputer.ActiveSheetIndex
            nowCol = e.Column
            Select Case nowCol
                Case 0
                    With sprComputer.Sheets(nowIndex)
                        isChecked = True
                        ' The column 0 header label toggles between "C" and "N". From "C" it
                        ' becomes "N" and every row is checked; otherwise it becomes "C" and every
                        ' row is unchecked.
                        If UCase(.Columns(0).Label) = "C" Then
                            .Columns(0).Label = "N"
                        Else
                            .Columns(0).Label = "C"
                            isChecked = False
                        End If
                    End With
                    spreadChecked(isChecked, nowIndex)

                Case Else
                    ' Left clicks on any other header go to the shared sort routine.
                    modComSpread.SpreadSort(sender, e)
            End Select
        End If

    End Sub
    Private Sub spreadChecked(nChecked As Boolean, SheetIdx As Integer)
        Dim index As Integer
        With sprComputer.Sheets(SheetIdx)
            ' Only rows up to the last one holding data are changed.
            For index = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                If nChecked Then
                    .Cells(index, 0).Value = True
                Else
                    .Cells(index, 0).Value = False
                End If
            Next
        End With
    End Sub

    Private Sub sprMe_CellClick(sender As Object, e As CellClickEventArgs) Handles sprMe.CellClick
        'Case RightArea click

        If e.ColumnHeader = True Then Exit Sub
        ' Continues only for a right-click on a data cell. A multi-row or multi-range selection
        ' enables only the block actions. A single-row selection moves the active cell to the
        ' clicked cell, so the single-row actions in MenuClick act on it. With no selection the
        ' button states stay as they were.
        If Not (e.Button = MouseButtons.Right) Then Exit Sub

        With sprMe.Sheets(0)
            If .SelectionCount > 0 Then
                If .SelectionCount > 1 Or .GetSelection(0).RowCount > 1 Then
                    btnSelectD.Enabled = False
                    btnSelectS.Enabled = False
                    btnAllD.Enabled = False
                    btnAllS.Enabled = False
                    btnBlockD.Enabled = True
                    btnBlockS.Enabled = True
                Else
                    .SetActiveCell(e.Row, e.Column)
                    btnSelectD.Enabled = True
                    btnSelectS.Enabled = True
                    btnAllD.Enabled = True
                    btnAllS.Enabled = True
                    btnBlockD.Enabled = False
                    btnBlockS.Enabled = False

                End If
            End If

            ' The popup is attached whatever the selection, using the button states set above.
            MenuBar.SetContextMenuEx(sprMe, btnMsgPopup)

        End With

    End Sub

    Private Sub sprMe_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprMe.CellDoubleClick
        Dim inMessage As String
        Dim gubunID As String
        Dim msgSender As String

        ' The values of columns 6, 4 and 5 are read before MessageSave runs with "0" on the row.
        ' Column 6 must be non-blank for the row to open, and column 5 becomes _gubun for a later
        ' reply.
        If e.ColumnHeader = True Then Exit Sub

        With sprMe.Sheets(0)
            inMessage = Trim(.Cells(e.Row, 6).Text)
            If inMessage = "" Then Exit Sub
            msgSender = .Cells(e.Row, 4).Text
            _gubun = .Cells(e.Row, 5).Text()
            MessageSave(e.Row, "0")
        End With

        ' The arguments run in the reverse order of messageSetting's parameter names. Column 4's
        ' text therefore lands in txtNeyong and column 6's in txtSender, the box BtnAnswer_Click
        ' requires to be non-blank.
        messageSetting(msgSender, inMessage)
        Exit Sub

    End Sub

    Private Sub sprMe_KeyDown(sender As Object, e As KeyEventArgs) Handles sprMe.KeyDown
        Dim inMessage As String
        Dim gubunID As String
        Dim msgSender As String
        Dim rowIndex As Integer

        With sprMe.Sheets(0)

            Select Case e.KeyCode
                Case Keys.Delete
                    ' Delete passes "1" for the active row, the same flag the D menu actions use.
                    ' Unlike MenuClick, it does not trim RowCount afterwards.
                    MessageSave(.ActiveRowIndex, "1")

            End Select
        End With

    End Sub
    Private Sub messageSetting(inMessage As String, msgSender As String)

        txtNeyong.Text = inMessage
        txtSender.Text = msgSender
        Return

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        txtNeyong1.Text = ""
    End Sub

    ''' <summary>
    ''' This check uses the untrimmed text, so whitespace-only input passes here and is rejected
    ''' inside messageSending. After a successful send the recipient list is reloaded with empty
    ''' arguments and the view scrolls back to the top-left cell.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If txtNeyong1.Text = "" Then
            MsgBox("메세지가 없습니다.!!!", MsgBoxStyle.Information, "예 제 회 사 (주)")
            Exit Sub
        End If

        If messageSending() = True Then
            If tabGubun.SelectedTab.Text = "아이디별" Then
                UserList("", "")
            Else
                ComputerList("", "")
            End If
            txtNeyong1.Text = ""
            sprComputer.ActiveSheet.SetActiveCell(0, 0)
            sprComputer.SetViewportTopRow(0, 0)
        End If

    End Sub
    ''' <summary>
    ''' Loads the whole member table into a DataSet as table "member" with user_id as primary key;
    ''' userNmaeSeekDS looks the table up by that name.
    ''' </summary>
    Private Function memberDataSetSetting() As DataSet
        Dim rsMaster As DataTable = Nothing
        Dim sql As String
        Dim retDs As DataSet = New DataSet

        sql = " SELECT * FROM member "
        rsMaster = My_SELECT(myCon, sql, WSREC.DBDir)
        rsMaster.TableName = "member"
        rsMaster.PrimaryKey = New DataColumn() {rsMaster.Columns("user_id")}
        retDs.Tables.Add(rsMaster)
        Return retDs
    End Function
    ''' <summary>
    ''' Looks up a name in memory without a database query. Single quotes are doubled for the
    ''' DataTable.Select filter, so "a'b" gives user_id = 'a''b'. Returns the trimmed user_name of
    ''' the first match, or "" when nothing matches or any exception occurs, such as a missing
    ''' "member" table.
    ''' </summary>
    Public Function userNmaeSeekDS(userDs As DataSet, userID As String) As String
        Dim findQuery As String
        Dim rsMaster As DataTable = Nothing

        Try
            findQuery = " user_id = '" + Replace(userID, "'", "''") + "' "
            Dim foundRows = userDs.Tables("member").Select(findQuery)

            If foundRows.Count = 0 Then Return ""

            rsMaster = foundRows.CopyToDataTable
            Return Trim(rsMaster.Rows(0)("user_name") & "")
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Works like memberDataSetSetting, but loads table computer keyed on computer_name, the table
    ''' computerUNmaeSeekDS reads.
    ''' </summary>
    Private Function computerDataSetSetting() As DataSet
        Dim rsMaster As DataTable = Nothing
        Dim sql As String
        Dim retDs As DataSet = New DataSet

        sql = " SELECT * FROM computer "
        rsMaster = My_SELECT(myCon, sql, WSREC.DBDir)
        rsMaster.TableName = "computer"
        rsMaster.PrimaryKey = New DataColumn() {rsMaster.Columns("computer_name")}
        retDs.Tables.Add(rsMaster)
        Return retDs
    End Function
    ''' <summary>
    ''' Works like userNmaeSeekDS on table "computer": filters on computer_name and returns the
    ''' trimmed computer_uname, or "" on no match or any exception.
    ''' </summary>
    Public Function computerUNmaeSeekDS(userDs As DataSet, Computer As String) As String
        Dim findQuery As String
        Dim rsMaster As DataTable = Nothing

        Try
            findQuery = " computer_name = '" + Replace(Computer, "'", "''") + "' "
            Dim foundRows = userDs.Tables("computer").Select(findQuery)

            If foundRows.Count = 0 Then Return ""

            rsMaster = foundRows.CopyToDataTable
            Return Trim(rsMaster.Rows(0)("computer_uname") & "")
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Runs one database query per call, doubling backslashes and then single quotes before the
    ''' name goes into the literal. Returns "" when no row matches; TagMessage calls it once for
    ''' each inbox row whose me_gubun is not "1".
    ''' </summary>
    Private Function computerUNameSeek(Computer As String) As String
        Dim sql As String
        Dim rtData As String
        Dim rsComputer As DataTable

        rtData = ""
        sql = " SELECT computer_uname FROM computer
      WHERE computer_name = '" & Replace(Replace(Computer, "\", "\\"), "'", "''") & "' "
        rsComputer = My_SELECT(myCon, sql, WSREC.DBDir)

        If rsComputer.Rows.Count < 1 Then
            computerUNameSeek = ""
        Else
            computerUNameSeek = Trim(rsComputer.Rows(0)("computer_uname") & "")
        End If


    End Function


    ''' <summary>
    ''' With MsgChk False the inbox holds only rows where me_chk is '0'; with True it also holds
    ''' opened rows. The grid is emptied first, so an empty result leaves it blank and returns
    ''' before the form is shown.
    ''' </summary>
    Public Sub TagMessage(MsgChk As Boolean)
        Dim rsMessage As DataTable
        Dim sql As String
        Dim BasicDays As String
        Dim index As Integer
        Dim nonSeen As Boolean
        Dim exist As Boolean
        exist = clsBaseList.Exists("msg", "day")

        ' The cutoff is three months before now, as yyyyMMdd. me_ymd is compared as text, which
        ' orders correctly for values of the same fixed width.
        BasicDays = Format(DateAdd("m", -3, Now()), "yyyyMMdd")

        With sprMe.Sheets(0)
            .RowCount = 0
        End With

        Dim inQueryText As String = ""
        sql = "   SELECT me_ymd, me_time,me_neyong, me_chk, me_gubun, me_songsin, me_susin "
        sql = sql &
         vbNewLine & " FROM ( "
        ' The ID branch is built only when UserID is non-blank and takes me_gubun '1' rows
        ' addressed to UserID. The second branch takes rows with any other me_gubun addressed to
        ' COMNAME. UNION ALL keeps duplicate rows.
        If UserID?.Trim <> "" Then
            sql = sql &
         vbNewLine & " SELECT me_ymd, me_time,me_neyong, me_chk, me_gubun, me_songsin, me_susin FROM me" &
         vbNewLine & " WHERE me_gubun = '1' " &
         vbNewLine & " AND me_susin = '" & Replace(Replace(UserID, "\", "\\"), "'", "''") & "' " &
         vbNewLine & " AND me_ymd >= '" & BasicDays & "' "
            ' When the "msg"/"day" entry exists, rows dated after today are excluded as well.
            If exist Then
                sql = sql & " AND me_ymd <= '" & Format(Date.Now, "yyyyMMdd") & "' "
            End If
            If MsgChk = False Then
                sql = sql & vbNewLine & " AND me_chk = '0' "
            End If
            sql = sql & vbNewLine & "  UNION ALL "
        End If

        sql = sql &
           vbNewLine & " SELECT me_ymd, me_time,me_neyong, me_chk, me_gubun, me_songsin, me_susin FROM me " &
           vbNewLine & " WHERE me_gubun <> '1' " &
           vbNewLine & " AND me_susin = '" & Replace(Replace(COMNAME, "\", "\\"), "'", "''") & "'   " &
           vbNewLine & " AND me_ymd >= '" & BasicDays & "' "
        If exist Then
            sql = sql & " AND me_ymd <= '" & Format(Date.Now, "yyyyMMdd") & "' "
        End If
        If MsgChk = False Then
            sql = sql & vbNewLine & " AND me_chk = '0' "
        End If

        If BaseListR.메세지.경과기록알림미사용 Then
            sql = sql & " AND me_datagubun NOT IN ('A', 'B')"
        End If

        sql = sql &
           vbNewLine & " ) a"
        ' Unopened '0' rows sort before opened ones, then the newest date and time come first.
        sql = sql & " ORDER BY me_chk ASC, me_ymd DESC, me_time DESC "
        rsMessage = My_SELECT(myCon, sql, "")

        If rsMessage.Rows.Count = 0 Then
            rsMessage = Nothing
            Exit Sub
        End If

        Dim i As Integer = 0
        nonSeen = False

        Dim gubun As String
        Dim susin As String
        Dim userName As String

        With sprMe.Sheets(0)
            .RowCount = rsMessage.Rows.Count
            For Each row As DataRow In rsMessage.Rows
                ' The me_songsin value is the sender shown. Its name is looked up for every row,
                ' by user lookup when gubun is "1" and by computerUNameSeek otherwise, so a row
                ' can cost a query.
                gubun = Trim(CStr(row("me_gubun") & ""))
                susin = Trim(row("me_songsin"))
                Dim meSusin As String = Trim(row("me_susin"))

                If Trim(gubun) = "1" Then
                    userName = userNameSeek(susin)
                Else
                    userName = computerUNameSeek(susin)
                End If

                ' The text is compared with the number 1, so VB converts it to a number: "1"
                ' counts as opened and any other numeric value as unopened.
                If Trim(row("me_chk") & "") = 1 Then
                    .Cells(i, .Columns("개봉").Index).Value = 1
                Else
                    .Cells(i, .Columns("개봉").Index).Value = 0
                    If nonSeen = False Then
                        nonSeen = True
                    End If
                End If
                .Cells(i, .Columns("발신처").Index).Text = susin & " (" & userName & ")"
                ' Val turns the yyyyMMdd text into a number, and the format inserts dashes, so
                ' 12345678 becomes "1234-56-78".
                .Cells(i, .Columns("도착일자").Index).Text = Format(Val(Trim(row("me_ymd") & "")), "0000-00-00")
                .Cells(i, .Columns("도착시간").Index).Text = Strings.Left(row("me_time"), 8)
                .Cells(i, .Columns("내용").Index).Text = Trim(row("me_neyong") & "")
                .Cells(i, .Columns("Gubun").Index).Text = Trim(row("me_gubun") & "")
                .Cells(i, .Columns("발신ID").Index).Text = susin
                i = i + 1
            Next
        End With

        rsMessage = Nothing
        ' The scroll position is reset only when a tab other than index 0 is selected.
        If tabMessage.SelectedTabIndex <> 0 Then
            sprMe.Sheets(0).SetActiveCell(0, 0)
            sprMe.SetViewportTopRow(0, 0)
        End If



        ' Any call that loads at least one message brings the form up if it is hidden.
        If Not Me.Visible Then
            Me.Show()
        End If
        Exit Sub

    End Sub
End Class
