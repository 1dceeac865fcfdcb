' Builds the recipient lists for sending a message. A department check-list, saved in user
' settings, filters the department combo and the user and computer grids. On load the form fills
' the check-list, reads the current user's department, binds the combo and selects "99", then sets
' FormLoad so later check-list changes save settings and rebuild the combo. UserList and
' ComputerList fill sheets 0 and 1 of sprComputer from the member and computer tables. Search
' boxes placed over the grid headers find rows, and resize handlers recompute the content column
' width of the two message grids.
Imports pelnodexControls
Imports pelnodexModCommon
Imports pelnodexModCommon.ControlEvent
Imports pelnodexModCommon.modControl
Imports pelnodexModComSpread
Imports pelnodexModels
Imports DevComponents.DotNetBar
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraEditors
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient

Partial Public Class frmMessage
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Stays False until Load finishes. Check-list events raised while buseoHangmok pre-checks
    ''' items therefore neither overwrite the saved selection nor rebuild the combo.
    ''' </summary>
    Private FormLoad As Boolean = False

#Region "사용할 변수"

#End Region

#Region "Form Initialize"

    Public Sub New()
        InitializeComponent()
        TextBoxMouseRightClick_BaseEvent(New Object() {Me.txtNeyong, txtNeyong1})
    End Sub

#End Region

    ''' <summary>
    ''' Escapes a value for use inside a single-quoted MySQL literal. Appending "" turns Nothing or
    ''' DBNull into an empty string before CStr.
    ''' </summary>
    Private Shared Function SqlText(value As Object) As String
        Return MySqlHelper.EscapeString(CStr(value & ""))
    End Function

#Region "부서 항목 콤보체크리스트 채우기"

    Private Sub buseoHangmok()

        Dim myset = New My.MySettings
        ' Department rows are kt codes starting with "18", and MID(kt_code, 3, 2) extracts the
        ' two-digit department code, e.g. "1805" gives "05". Code "00" is excluded.
        Dim Sql = " SELECT MID(kt_code, 3, 2) AS ktcode,  kt_myung FROM kt"
        Sql += " WHERE kt_code LIKE '18%' "
        Sql += " AND MID(kt_code, 3, 2) <> '00' "
        Sql += " ORDER BY kt_code ASC "

        Dim Dt = modCommon.My_SELECT(modCommon.myCon, Sql, modCommon.WSREC.DBDir)

        If Dt.Rows.Count > 0 Then
            For Each rows As DataRow In Dt.Rows
                Dim cCode = Trim(rows("ktcode") & "")
                Dim cName = Trim(rows("kt_myung") & "")

                ' Shows "code name" and keeps the code as the item's value, which is what
                ' SelectedArr returns later.
                cc부서항목.Items.Add(cCode & " " & cName, {cCode})

                ' With no saved setting every item is checked. Otherwise only codes found exactly
                ' in the saved collection are checked.
                If myset.쪽지_부서항목 Is Nothing Then
                    cc부서항목.SelectedArr(0, False) = {cCode}
                Else
                    If myset.쪽지_부서항목.Contains(cCode) = True Then
                        cc부서항목.SelectedArr(0, False) = {cCode}
                    End If
                End If
            Next
        End If

        Dt.Dispose()
    End Sub

    ''' <summary>
    ''' Acts only after load. An empty selection is saved as Nothing, so the next load checks every
    ''' item again. The combo is then rebuilt and the list refreshed through the combo handler.
    ''' </summary>
    Private Sub cc부서항목_Set_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cc부서항목.Set_SelectedIndexChanged
        If FormLoad = True Then
            Dim myset = New My.MySettings
            If cc부서항목.SelectedArr(0, False).Length = 0 Then
                myset.쪽지_부서항목 = Nothing
            Else
                myset.쪽지_부서항목 = New Specialized.StringCollection
                myset.쪽지_부서항목.AddRange(cc부서항목.SelectedArr(0, False))
            End If
            myset.Save()

            buAdd()
            cmbBu_SelectedValueChanged(Nothing, Nothing)
        End If
    End Sub

#End Region

#Region "부서콤보박스 채우기"

    Public Sub buAdd()
        Dim Dt As DataTable
        Dim Sql As String
        ' Remembers the current department so it can be reselected after the combo is rebound.
        Dim 부서코드 As String = cmbBu.SelectedValue

        cmbBu.DataSource = Nothing

        Sql = " SELECT MID(kt_code, 3, 2) AS ktcode,  kt_myung FROM kt"
        Sql += " WHERE LEFT(kt_code, 2) = '18' "
        Sql += " AND MID(kt_code, 3, 2) <> '00' "
        ' Checked codes become an IN list, e.g. {"03","05"} gives IN ('03','05'). With nothing
        ' checked, no category filter is applied.
        If cc부서항목.SelectedArr(0, False).Length > 0 Then
            Sql += String.Format(" AND MID(kt_code, 3, 2) IN ('{0}')", Join(cc부서항목.SelectedArr(0, False), "','"))
        End If
        Sql += " ORDER BY kt_code ASC "

        Dt = modCommon.My_SELECT(modCommon.myCon, Sql, "")

        ' On an empty result the combo stays unbound and the previous selection is not restored.
        If Dt.Rows.Count = 0 Then
            Dt = Nothing
            Exit Sub
        End If

        If Dt.Rows.Count > 0 Then
            ' Keyed by the two-digit code. Dictionary.Add throws if two kt rows yield the same
            ' code.
            Dim 부서 = New Dictionary(Of String, String)
            For Each rows As DataRow In Dt.Rows
                부서.Add(Trim(rows("ktcode")), Trim(rows("ktcode")) & "  " & Trim(rows("kt_myung")))
            Next
            cmbBu.DataSource = New BindingSource(부서, Nothing)
            cmbBu.DisplayMember = "Value"
            cmbBu.ValueMember = "Key"
        End If

        Dt.Dispose()

        If 부서코드 <> "" Then cmbBu.SelectedValue = 부서코드
    End Sub

#End Region

#Region "FormLoad"

    Private Sub frmMessage_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub frmMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Order matters: the check-list must be filled before buAdd reads its selection, and
        ' FormLoad is set last so these setup steps do not save settings.
        buseoHangmok()
        SpreadSetCursor(Me)
        ' Without a logged-in user the tabiId tab is hidden. Otherwise UserBu and UserPart are
        ' loaded from the member table.
        If UserID = "" Then
            tabiId.Visible = False
        Else
            BuseSeekFromID()
        End If

        dtpSymd.Value = Format(Today(), "yyyy-MM-dd")
        dtpEymd.Value = Format(Today(), "yyyy-MM-dd")

        buAdd()

        ''부서콤보값 먼저 세팅후 cmbBu_SelectedValueChange 작동위해서...
        cmbBu.SelectedValue = "99"

        TagMessage(False)

        FormLoad = True

        sprMe.Sheets(0).Columns(6).Visible = False

        tabGubun.SelectedTabIndex = 1

        ControlsLocation()

        ' Keeps the header search boxes aligned when the grid is resized, scrolled sideways or has
        ' its column widths changed.
        AddHandler sprComputer.Resize, Sub()
                                           ControlsLocation()
                                       End Sub

        AddHandler sprComputer.LeftChange, Sub()
                                               ControlsLocation()
                                           End Sub

        AddHandler sprComputer.ColumnWidthChanged, Sub()
                                                       ControlsLocation()
                                                   End Sub

    End Sub

    ''' <summary>
    ''' Places the search boxes on columns 2 and 3 of the active sheet, the same columns the Enter
    ''' handlers pass to SpreadSeek.
    ''' </summary>
    Private Sub ControlsLocation()
        SprHeader_Ctrl(sprComputer, 2, txtUser, sprComputer.ActiveSheetIndex, -1)
        SprHeader_Ctrl(sprComputer, 3, txtComputer, sprComputer.ActiveSheetIndex, -1)
    End Sub

#End Region

#Region "form resize"

    Private Sub frmmessage_resize(sender As Object, e As EventArgs) Handles Me.Resize
        setspreadwidth()
    End Sub

    Private Sub setspreadwidth()
        ' spr passes no 수신처 width and sprMsg passes no 개봉 or Gubun width, so those terms count as
        ' zero.
        spr.Columns("내용").Width = SetNayongWidth(sprMe, spr, spr.Columns("개봉").Width, spr.Columns("발신처").Width, , spr.Columns("도착일자").Width, spr.Columns("도착시간").Width, spr.Columns("Gubun").Width)
        sprMsg.Columns("내용").Width = SetNayongWidth(sprMessage, sprMsg, , sprMsg.Columns("발신처").Width, sprMsg.Columns("수신처").Width, sprMsg.Columns("도착일자").Width, sprMsg.Columns("도착시간").Width, , sprMsg.Columns("확인").Width)
    End Sub

    ''' <summary>
    ''' Content width is the form width minus 18, the other column widths, the scrollbar and the row
    ''' header. For example, a form width of 900 with 500 of columns, a 17 scrollbar and a 35 header
    ''' gives 330. The result is never narrower than the 발신처 width.
    ''' </summary>
    Private Function SetNayongWidth(spreed As FpSpread, Sv As SheetView, Optional tag개봉 As Single = 0, Optional tag발신처 As Single = 0, Optional tag수신처 As Single = 0, Optional tag도착일자 As Single = 0, Optional tag도착시간 As Single = 0, Optional tagGubun As Single = 0, Optional tag확인 As Single = 0) As Single
        Dim scrollbarWidth = spreed.VerticalScrollBar.Width
        Dim rowheaderwidth = Sv.RowHeader.Columns(0).Width
        Dim NayongWidth = Width - 18 - (tag개봉 + tag발신처 + tag수신처 + tag도착일자 + tag도착시간 + tagGubun + tag확인 + scrollbarWidth + rowheaderwidth)


        SetNayongWidth = If(NayongWidth > tag발신처, NayongWidth, tag발신처)


    End Function

#End Region

#Region "우편물"

    Public ReadOnly Property spr As SheetView
        Get
            Return Me.sprMe_Sheet1
        End Get

    End Property

    Public ReadOnly Property sprMsg As SheetView
        Get
            Return Me.sprMessage_Sheet1
        End Get

    End Property


#End Region

#Region "쪽지보내기 클릭"

    ''' <summary>
    ''' The message text is copied into txtNeyong1 only when it is non-empty, so an empty box keeps
    ''' any earlier text. The form then switches tabs and checks the sender's computer row.
    ''' </summary>
    Private Sub BtnDeliver_Click(sender As Object, e As EventArgs) Handles BtnDeliver.Click
        Dim senderText = Trim(txtSender.Text)
        Dim Msg = Trim(txtNeyong.Text & "")
        If Msg <> "" Then
            txtNeyong1.Text = Msg
        End If

        tabMessage.SelectedTabIndex = 1

        tabGubun.SelectedTab = TabItem7

        If tabGubun.Tabs.Contains(TabItem7) = True Then
            CheckCompuerCell(senderText)
        End If

    End Sub


#End Region

#Region "컴퓨터List"

    Public ReadOnly Property sprCom As SheetView
        Get
            Return Me.sprComputer_Sheet2
        End Get
    End Property

    ''' <summary>
    ''' Searches the 컴퓨터명 column in order. The first match is checked in column C, made active and
    ''' scrolled to the top row. With no match the sheet is unchanged.
    ''' </summary>
    Private Sub CheckCompuerCell(ComName As String)
        For irow As Integer = 0 To sprCom.RowCount - 1
            If ComName = sprCom.Cells(irow, sprCom.Columns("컴퓨터명").Index).Value Then
                sprCom.Cells(irow, sprCom.Columns("C").Index).Value = True
                sprCom.SetActiveCell(irow, sprCom.Columns("C").Index)
                sprComputer.SetViewportTopRow(0, irow)
                Exit For
            End If
        Next
    End Sub

    Private Sub txtUser_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUser.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim seekText = Trim(txtUser.Text)
            SpreadSeek(sprComputer, 2, seekText, False, False)
        End If
    End Sub

    Private Sub txtComputer_KeyDown(sender As Object, e As KeyEventArgs) Handles txtComputer.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim seekText = Trim(txtComputer.Text)
            SpreadSeek(sprComputer, 3, seekText, False, False)
        End If
    End Sub

    ''' <summary>
    ''' If no member row matches, UserBu and UserPart keep their previous values. UserPart is set
    ''' only for departments "06" and "11".
    ''' </summary>
    Private Sub BuseSeekFromID()
        Dim Sql = " SELECT user_id, user_name, user_bu, user_jinchal FROM member "
        Sql += " WHERE user_id = '" & SqlText(UserID) & "' "

        Dim Dt = modCommon.My_SELECT(modCommon.myCon, Sql, "")

        If Dt.Rows.Count > 0 Then
            UserBu = Trim(Dt.Rows(0)("user_bu") & "")
            If UserBu = "06" Or UserBu = "11" Then
                UserPart = Trim(Dt.Rows(0)("user_jinchal") & "")
            End If
        End If

        Dt = Nothing
    End Sub

    ''' <summary>
    ''' Chk "1" pre-checks every row. A bCode that is empty or "99" skips the department filter,
    ''' while the check-list filter still applies.
    ''' </summary>
    Private Sub UserList(bCode As String, Chk As String)
        sprComputer.Sheets(0).RowCount = 0

        Dim Sql = " SELECT user_id, user_name, user_bu, (SELECT kt_myung FROM kt "
        Sql += vbCrLf & "										WHERE left(kt_code,2) = '18' "
        Sql += vbCrLf & "										AND mid(kt_code, 3, 2) = LEFT(user_bu, 2)) as buseo "
        Sql += vbCrLf & "  FROM member "
        ' The current user is left out of the recipient list.
        Sql += " WHERE user_id  <>  '" & SqlText(UserID) & "' "
        If Trim(bCode) <> "" And Trim(bCode) <> "99" Then
            Sql += " AND user_bu  = '" & SqlText(bCode) & "' "
        End If
        If cc부서항목.SelectedArr(0, False).Length > 0 Then
            Sql += String.Format(" AND user_bu IN ('{0}')", Join(cc부서항목.SelectedArr(0, False), "','"))
        End If

        ' The sub-department filter applies only when cmbsebu is enabled and an item after the
        ' first is selected.
        If cmbsebu.Enabled = True And cmbsebu.SelectedIndex > 0 Then
            Sql &= vbCrLf & " AND user_jinchal  = '" & SqlText(cmbsebu.SelectedValue) & "' "
        End If

        ' The stop date is compared as a string, which orders correctly because both sides are
        ' eight-digit yyyyMMdd. Users whose stop date is before today drop out.
        Sql += " AND user_jungji  >= '" & Format(Now, "yyyyMMdd") & "' "

        Sql += " ORDER BY user_id ASC "

        Dim Dt = modCommon.My_SELECT(modCommon.myCon, Sql, "")

        ' On no rows the sheet is left empty, since RowCount was already reset.
        If Dt.Rows.Count = 0 Then
            Dt = Nothing
            Exit Sub
        End If

        Dim irow As Integer = 0

        With sprComputer.Sheets(0)
            .RowCount = Dt.Rows.Count
            For Each rows As DataRow In Dt.Rows
                If Trim(Chk) = "1" Then
                    .Cells(irow, 0).Value = True
                End If

                ' Shows the first two characters of user_bu followed by the department name from
                ' the subquery.
                .Cells(irow, 1).Text = Strings.Left(Trim(rows("user_bu") & ""), 2) & Space(1) & rows("buseo")
                .Cells(irow, 2).Text = Trim(rows("user_id") & "")
                .Cells(irow, 3).Text = Trim(rows("user_name") & "")

                irow += 1
            Next
        End With

        Dt = Nothing
    End Sub

    ''' <summary>
    ''' For computers, the first two characters of computer_bigo are the department code and the
    ''' rest is matched against the sub-department. The machine running the form is excluded.
    ''' </summary>
    Private Sub ComputerList(bcode As String, Chk As String)
        sprComputer.Sheets(1).RowCount = 0

        Dim Sql = " SELECT computer_name, computer_uname, computer_bigo, (SELECT kt_myung FROM kt "
        Sql += vbCrLf & "										WHERE left(kt_code,2) = '18' "
        Sql += vbCrLf & "										AND mid(kt_code, 3, 2) = LEFT(computer_bigo, 2)) as buseo "
        Sql += vbCrLf & " FROM computer "
        Sql += vbCrLf & " WHERE computer_name  <>  '" & SqlText(modCommon.COMNAME) & "' "
        If Trim(bcode) <> "" And Trim(bcode) <> "99" Then
            Sql += vbCrLf & " AND LEFT(computer_bigo,2)  = '" & SqlText(bcode) & "' "
        End If
        If cc부서항목.SelectedArr(0, False).Length > 0 Then
            Sql += String.Format(" AND LEFT(computer_bigo,2) IN ('{0}')", Join(cc부서항목.SelectedArr(0, False), "','"))
        End If

        If cmbsebu.Enabled = True And cmbsebu.SelectedIndex > 0 Then
            Sql &= vbCrLf & " AND mid(computer_bigo,3)  = '" & SqlText(cmbsebu.SelectedValue) & "' "
        End If

        '<--포스, 키오스크등 제외
        Sql += $"{vbCrLf} AND computer_excludingmessages <> '1' "

        ' Rows are grouped by computer_bigo, then sorted by computer name.
        Sql += vbCrLf & " ORDER BY computer_bigo, computer_name  ASC "

        Dim Dt = modCommon.My_SELECT(modCommon.myCon, Sql, "")
        If Dt.Rows.Count = 0 Then
            Dt = Nothing
            Exit Sub
        End If

        Dim irow As Integer = 0


        With sprComputer.Sheets(1)
            .RowCount = Dt.Rows.Count
            For Each rows As DataRow In Dt.Rows
                If Trim(Chk) = "1" Then
                    .Cells(irow, 0).Value = True
                End If

                ' Column 2 holds the user name and column 3 the computer name, matching the
                ' columns the header search boxes search.
                .Cells(irow, 1).Text = Strings.Left(Trim(rows("computer_bigo") & ""), 2) & Space(1) & rows("buseo")
                .Cells(irow, 2).Text = Trim(rows("computer_uname") & "")
                .Cells(irow, 3).Text = Trim(rows("computer_name") & "")
                irow += 1
            Next
        End With

        Dt = Nothing

    End Sub

#End Region


End Class
