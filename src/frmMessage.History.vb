' Reads and updates rows of the me message table for this form. listLoad turns the option buttons
' and date pickers into a read-state code and a yyyyMMdd range, then messageList builds the query,
' fills sprMessage and stores a MeModel in each row's first cell. The right-click menu handlers
' later read that stored model back, together with _isSongsin, which messageList sets from the
' sent/received choice. MessageSave works on sprMe rows instead, either deleting a message or
' marking it read. Most tab and combo handlers return early until FormLoad is True.
Option Explicit On

Imports elveNix.modBojo
Imports pelnodexModels
Imports pelnodexModCommon.modCommon
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports System.Runtime.InteropServices

Partial Public Class frmMessage
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Turns Nothing into an empty string and then escapes it with MySqlHelper, so quotes inside a
    ''' value cannot end the quoted SQL literal it is put into.
    ''' </summary>
    Private Shared Function EscapeSql(ByVal value As String) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(value, ""))
    End Function

    ''' <summary>
    ''' DelGubun "1" deletes the matching database row and removes the grid row; any other value
    ''' sets me_chk to '1' and marks the row's first cell. A message is found by recipient, sender,
    ''' date and the first eight characters of its time.
    ''' </summary>
    Private Sub MessageSave(ByVal Row As Integer, ByVal DelGubun As String)
        Dim nQuery As String
        Dim ComID As String
        Dim neYmd As String
        Dim neTime As String
        Dim susin As String = UserID

        With sprMe.Sheets(0)
            ComID = Trim(.Cells(Row, .Columns("발신ID").Index).Text)
            ' Removing the dashes turns a yyyy-MM-dd cell into yyyyMMdd, the same form listLoad
            ' uses for me_ymd.
            neYmd = Replace(.Cells(Row, .Columns("도착일자").Index).Text, "-", "")
            neTime = Trim(.Cells(Row, .Columns("도착시간").Index).Text)

            ' Rows whose Gubun is not "1" were sent to the workstation, so the recipient key
            ' becomes COMNAME for this row only.
            If Trim(.Cells(Row, .Columns("Gubun").Index).Text) <> "1" Then
                susin = COMNAME
            End If

            If Trim(DelGubun) = "1" Then
                nQuery = " DELETE FROM me "
                nQuery += " WHERE me_susin= '" & EscapeSql(susin) & "' "
                nQuery += " AND me_songsin = '" & EscapeSql(ComID) & "' "
                nQuery += " AND me_ymd = '" & EscapeSql(neYmd) & "' "
                ' LEFT(me_time, 8) compares only the first eight characters of the stored time
                ' with the cell text.
                nQuery += " AND LEFT(me_time, 8) = '" & EscapeSql(neTime) & "' "

                My_EXECUTE(myCon, nQuery, "")

                ' Removing the row moves every later row up by one, so a caller holding row
                ' indexes must not reuse them after a delete.
                .RemoveRows(Row, 1)
            Else
                nQuery = " UPDATE me SET "
                nQuery += " me_chk= '1' "
                nQuery += " WHERE me_susin= '" & EscapeSql(susin) & "' "
                nQuery += " AND me_songsin = '" & EscapeSql(ComID) & "' "
                nQuery += " AND me_ymd = '" & EscapeSql(neYmd) & "' "
                nQuery += " AND LEFT(me_time, 8)= '" & EscapeSql(neTime) & "' "

                My_EXECUTE(myCon, nQuery, "")

                ' Sets the grid value directly so it shows the read state without reloading the
                ' list.
                .Cells(Row, 0).Value = True
            End If
        End With
    End Sub

    Private Sub listLoad()
        Dim me_gubun As Boolean
        Dim me_chk As String

        me_gubun = False
        If optSend.CheckState = CheckState.Checked Then
            me_gubun = True
        End If

        ' "2" matches neither case in messageList's Select, so no me_chk filter is added.
        me_chk = "2"

        If optOpenNot.CheckState = CheckState.Checked Then
            ' The integers 0 and 1 are converted to "0" and "1". If both options are checked,
            ' optOpen wins because it is tested last.
            me_chk = 0
        End If

        If optOpen.CheckState = CheckState.Checked Then
            me_chk = 1
        End If

        Dim iSymd = Format$(dtpSymd.Value, "yyyyMMdd")
        Dim iEymd = Format$(dtpEymd.Value, "yyyyMMdd")

        ' Comparing the strings works because yyyyMMdd sorts in date order, for example "20240105"
        ' < "20240110".
        If Trim(iSymd) > Trim(iEymd) Then
            MsgBox("시작일자가 종료일자보다 큽니다.!!", MsgBoxStyle.Information, "예 시 상 사 (주)")
            Exit Sub
        End If

        messageList(me_gubun, me_chk, iSymd, iEymd)
    End Sub

    Private ReadOnly Property SearchTexts As IEnumerable(Of String)
        Get
            ' Splitting on single spaces leaves empty pieces for repeated spaces, so "a  b" gives
            ' "a", "" and "b", and the filter keeps only "a" and "b". The ?. returns Nothing when
            ' Text is Nothing, which gives an empty sequence.
            Dim search = txtSearchText.Text?.Split(" "c)

            If Not search Is Nothing Then
                Return search.Where(Function(x) Not String.IsNullOrWhiteSpace(x))
            End If

            Return Enumerable.Empty(Of String)()
        End Get
    End Property

    Private Sub messageList(ByVal nSend As Boolean, ByVal nChecked As String, ByVal Symd As String, ByVal Eymd As String)

        ' The reply handler reads this flag to decide who receives the reply and whether the
        ' original text is included.
        _isSongsin = nSend

        Dim searchTexts = Me.SearchTexts

        sprMessage.Sheets(0).RowCount = 0

        Dim subQuery, nQuery As String
        subQuery = ""

        Dim id, own, name As String

        Select Case Trim(nChecked)
            Case "0"
                subQuery = " " & vbNewLine &
                    "  AND me_chk = '0' "
            Case "1"
                subQuery = vbNewLine &
                    "  AND me_chk = '1' "
        End Select

        subQuery &= " " & vbNewLine &
            String.Format(
                "  AND me_ymd >= '{0}'" & vbNewLine &
                "  AND me_ymd <= '{1}' ", Symd, Eymd)

        If BaseListR.메세지.경과기록알림미사용 Then
            subQuery &= vbNewLine &
                "  AND me_datagubun NOT IN ('A', 'B')"
        End If

        ' Each term becomes its own LIKE test, joined with OR. For example, "foo bar" gives AND
        ' (me_neyong LIKE '%foo%' OR me_neyong LIKE '%bar%').
        If searchTexts.Any() Then
            subQuery &= vbNewLine &
                String.Format(
    "  AND ({0}" & vbNewLine &
    "  )",
                    String.Join(" OR ",
                    searchTexts _
                        .Select(Function(x) String.Format("me_neyong LIKE '%{0}%' ", EscapeSql(x)))))
        End If

        ' own is the sender column when viewing sent messages and the recipient column otherwise.
        ' In the UNION, the gubun '1' half matches own against bUsrR.ID and the other half matches
        ' it against COMNAME. Both halves use the same subQuery, and the outer query sorts newest
        ' first.
        own = If(nSend, "me_songsin", "me_susin")

        '### 피벗가능한 테이블_20210615
        nQuery = String.Format(" " & vbNewLine &
        "SELECT me_gubun, me_ymd, me_time,me_neyong, me_chk, me_songsin, me_susin" & vbNewLine &
        "FROM (" & vbNewLine &
        "  SELECT me_gubun, me_ymd, me_time,me_neyong, me_chk, me_songsin, me_susin " & vbNewLine &
        "  FROM me" & vbNewLine &
        "  WHERE me_gubun = '1' " & vbNewLine &
        "  AND {0} = '{1}'" & vbNewLine &
        "  {2}" & vbNewLine &
        "  UNION ALL " & vbNewLine &
        "  SELECT me_gubun, me_ymd, me_time,me_neyong, me_chk, me_songsin, me_susin" & vbNewLine &
        "  FROM me " & vbNewLine &
        "  WHERE me_gubun <> '1'" & vbNewLine &
        "  AND {3} = '{4}'" & vbNewLine &
        "  {5}" & vbNewLine &
        ") a " & vbNewLine &
        "ORDER BY me_ymd DESC, me_time DESC ", own, EscapeSql(bUsrR.ID), subQuery, own, EscapeSql(COMNAME), subQuery)

        Dim aTable = My_SELECT(myCon, nQuery, "")

        ' With no rows the grid stays empty, since RowCount was set to 0 before the query.
        If aTable.Rows.Count = 0 Then
            aTable = Nothing
            Exit Sub
        End If

        Dim rowCount = 0

        With sprMessage.Sheets(0)
            .RowCount = aTable.Rows.Count

            ' A single rich-text cell type is shared by every highlighted content cell.
            Dim rtfCellType As New FarPoint.Win.Spread.CellType.RichTextCellType With {
                    .MaxLength = 999999999,
                    .Multiline = True,
                    .WordWrap = True
                }

            For Each aRow As DataRow In aTable.Rows
                Dim aModel = New MeModel(aRow)

                ' For gubun "1", sender and recipient names come from the user lookup; for any
                ' other value they come from the computer lookup.
                If Trim(aModel.gubun) = "1" Then
                    id = UserNameSeek(aModel.songsin)
                    name = UserNameSeek(aModel.susin)
                Else
                    id = ComputerUNameSeek(aModel.songsin)
                    name = ComputerUNameSeek(aModel.susin)
                End If

                ' The reply handler reads this MeModel from the Tag later, so column 0 must keep
                ' it.
                .Cells(rowCount, 0).Tag = aModel
                .Cells(rowCount, 0).Value = aModel.songsin & " (" & id & ")"
                .Cells(rowCount, 1).Value = aModel.susin & " (" & name & ")"
                .Cells(rowCount, 2).Value = sFormat(aModel.ymd, "0000-00-00")
                .Cells(rowCount, 3).Value = Strings.Left(aModel.time, 8)
                If aModel.chk = "1" Then
                    .Cells(rowCount, 4).Value = "확인"
                    .Cells(rowCount, 4).ForeColor = Color.Blue
                End If

                ' When search terms exist, the content cell is shown as RTF with those terms
                ' passed to GetRTF_Text. Otherwise it shows plain text.
                If searchTexts.Any() Then
                    .Cells(rowCount, 5).CellType = rtfCellType
                    .Cells(rowCount, 5).Value = clsSelectionTextColor.GetRTF_Text(aModel.neyong, searchTexts.ToArray(), Nothing, Nothing, False)
                Else
                    .Cells(rowCount, 5).Value = aModel.neyong
                End If
                rowCount = rowCount + 1
            Next

            ' Heights are set after all values are filled, at 1.1 times the preferred height, so
            ' wrapped text has some extra room.
            For j = 0 To .RowCount - 1
                .Rows(j).Height = .GetPreferredRowHeight(j) * 1.1
            Next
        End With

        aTable = Nothing
    End Sub

    Private Sub txtComputer_Leave(sender As Object, e As System.EventArgs) Handles txtComputer.Leave
        txtComputer.Visible = False
    End Sub

    Private Sub txtUser_Leave(sender As Object, e As System.EventArgs) Handles txtUser.Leave
        txtUser.Visible = False
    End Sub

    Private Sub cmbsebu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbsebu.SelectedIndexChanged
        ' Without this guard, the event would run list loads while the form is still being set up.
        If FormLoad = False Then Exit Sub

        Dim strbuse As String = CStr(cmbBu.SelectedValue)

        If tabGubun.SelectedTab.Text = "아이디별" Then
            UserList(strbuse, "1")
        Else
            ComputerList(strbuse, "1")
        End If
    End Sub

    Private Sub tabMessage_SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs) Handles tabMessage.SelectedTabChanged
        If FormLoad = False Then Exit Sub

        Select Case tabMessage.SelectedTabIndex
            Case 0  '//-- 쪽지탭
                Call TagMessage(False)
            Case 1  '//-- 아이디,컴퓨터별 탭
                ' Both lists reload with "0" here, while the division combo handler passes "1".
                UserList(cmbBu.SelectedValue, "0")
                ComputerList(cmbBu.SelectedValue, "0")
            Case 2
                sprMessage.Sheets(0).RowCount = 0
        End Select
    End Sub

    Private Sub tabGubun_SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs) Handles tabGubun.SelectedTabChanged
        If FormLoad = False Then Exit Sub

        Dim strbuse As String = CStr(cmbBu.SelectedValue)

        Select Case tabGubun.SelectedTab.Text
            Case "아이디별"
                pnlBuseo.Visible = True
                sprComputer.ActiveSheetIndex = 0
                ' The integer 0 is converted to the string parameter "0".
                UserList(strbuse, 0)
            Case "컴퓨터별"
                pnlBuseo.Visible = True
                sprComputer.ActiveSheetIndex = 1
                ComputerList(strbuse, 0)
            Case Else
        End Select
    End Sub

    Private Sub sprMe_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprMe.ButtonClicked
        With sprMe.ActiveSheet
            ' Only the 개봉 column's button acts, and it passes "0", so this path marks a message
            ' read and never deletes it.
            If e.Column = .Columns("개봉").Index Then MessageSave(e.Row, "0")

        End With
    End Sub

    Private Sub sprMessage_CellClick(sender As Object, e As CellClickEventArgs) Handles sprMessage.CellClick

        If e.ColumnHeader Then Exit Sub
        If e.Button <> MouseButtons.Right Then Exit Sub

        Dim sp As SheetView = sprMessage.Sheets(0)

        If sp.RowCount = 0 Then Exit Sub

        ' When IsBlockedSpread returns True, the reply item is hidden and only the menu is shown.
        If IsBlockedSpread(sprMessage, 0) Then
            쪽지전송.Visible = False
        Else
            ' Moving the active cell to the clicked cell is what lets the reply handler find this
            ' row through ActiveRowIndex.
            sp.SetActiveCell(e.Row, e.Column)
            쪽지전송.Visible = True
        End If

        ctmsReply.Show(Cursor.Position)
    End Sub

    Private Sub 답신ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 쪽지전송.Click

        Dim sp As SheetView = sprMessage.Sheets(0)
        Dim model = DirectCast(sp.Cells(sp.ActiveRowIndex, 0).Tag, MeModel)
        ' The reply type follows the stored gubun: "1" replies by ID, and anything else replies by
        ' computer.
        Dim replyType = DirectCast(If(model.gubun = "1", SendType.Id, SendType.Computer), SendType)
        ' In the sent view the reply goes to the original recipient with an empty body. In the
        ' received view it goes to the sender and includes the original text.
        Dim ID As String = If(_isSongsin, model.susin, model.songsin)
        Dim body As String = If(_isSongsin, "", model.neyong)

        FormManager.ShowReply(bUsrR, replyType, ID, body)

    End Sub

    Private Sub txtSearchText_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearchText.KeyDown
        ' Pressing Enter reloads the list with the current options and search text.
        If e.KeyCode = Keys.Enter Then listLoad()
    End Sub

    Private Sub 쪽지복사하기_Click(sender As Object, e As EventArgs) Handles 쪽지복사하기.Click

        Dim sp As SheetView = sprMessage.Sheets(0)
        If sp.RowCount = 0 Then Exit Sub

        ' When IsBlockedSpread returns True, the grid's own ClipboardCopy is used. Otherwise only
        ' the trimmed 내용 text of the active row is copied.
        If IsBlockedSpread(sprMessage, 0) Then
            sp.ClipboardCopy()
            Exit Sub
        End If

        Dim str As String = Trim(sp.Cells(sp.ActiveRowIndex, sp.Columns("내용").Index).Text)
        My.Computer.Clipboard.SetText(str)

    End Sub

End Class
