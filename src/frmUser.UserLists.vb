' Fills the user management form's user lists and keeps the embedded permission controls in step
' with the chosen user. Members are read from the database into one of two spreadsheet grids: flat
' by user ID, or grouped under department header rows. Users who already hold form, certificate or
' common-form permissions are shown in blue. Double-clicking a row, or pressing Tab, Enter or Down
' in the ID box, sets the shared UserID and UserName fields, retitles the form and loads that user
' into each permission control, so those fields must be set before the load routines run. Tab
' changes do nothing until the manager password handler has set LoadRun, and the sign box draws
' mouse strokes onto a bitmap.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports System.Drawing.Drawing2D
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports pelnodexVarSetup.clsVarSetup
Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    '사용자 등록대장
    '신규사용자
    '사인
    '사인을 위한 변수
    '---------------------------------------------------------------------------------------------------------------
    Private Sub sprUserList_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprUserList1.CellDoubleClick, sprUserList2.CellDoubleClick
        ' Header double-clicks carry no data row, so they are ignored before any tab or user state
        ' changes.
        If e.ColumnHeader = True Then
            Return
        End If

        ' The check uses the selected page's caption, while the switch back uses the page index.
        If XTabUser1.SelectedTabPage.Text = "권한등록" Then
            XTabUser1.SelectedTabPageIndex = 0
        End If
        Dim spr As FarPoint.Win.Spread.FpSpread
        ' The sender is converted to FpSpread implicitly, so this one handler serves both
        ' sprUserList1 and sprUserList2.
        spr = sender
        ' A negative row index means no data row was hit, so the handler leaves before reading any
        ' cells.
        If e.Row < 0 Then Exit Sub

        With spr.ActiveSheet
            ' CellX finds the cell by the column name it is given, so both grids need columns
            ' named "사용자ID" and "사용자이름".
            UserID = pelnodexModComSpread.modComSpread.CellX(spr.ActiveSheet, e.Row, "사용자ID").Value
            UserName = pelnodexModComSpread.modComSpread.CellX(spr.ActiveSheet, e.Row, "사용자이름").Value
            '폼 이름 변경
            TextTitleUserIDorName(UserID)

            ' An empty ID clears the editor and stops here, so the permission controls are never
            ' loaded for a blank user.
            If Not String.IsNullOrWhiteSpace(UserID) Then
                userRead(UserID)
            Else
                Call userClear(False)
                Return
            End If

            '----------------------------------------------------------------------------------------------------
            '1. 전체 서식관리 받아옮 User서식
            '-------------------------------------------------------
            GetAllusersFormsLoad()
            ' The per-user lists are loaded first, and only then is the clicked row passed to each
            ' control; both steps use the same feature flags.
            GetAllDoubleClickedDataLoad(spr, e)
        End With
    End Sub
    ''' <summary>
    ''' The form control loads only when Setup153 is "Y", and the common-form control only when
    ''' UseCommonForm is True; the certificate control loads in every case.
    ''' </summary>
    Private Sub GetAllusersFormsLoad()
        If WSREC.Setup153 = "Y" Then
            User서식1.userFormsLoad(UserID, UserName)
        End If

        '2. 전체 제증명관리 받아옮 User제증명관리
        '-------------------------------------------------------
        User제증명관리1.UserFormsLoad(UserID, UserName)

        '3. 전체 경제객체 받아옴 User제증명관리
        '-------------------------------------------------------
        If WSREC.UseCommonForm = True Then '경제객체 사용
            User공통서식관리1.SelectedTabLoad(UserID, UserName)
        End If
    End Sub
    ''' <summary>
    ''' Forwards the grid and click arguments to each embedded control so each can react to the
    ''' selected row itself.
    ''' </summary>
    Private Sub GetAllDoubleClickedDataLoad(spr As FpSpread, e As FarPoint.Win.Spread.CellClickEventArgs)
        '---------------------------------------------------------------------------------------------------------------
        User제증명관리1.sprUserListCellDoubleClick(spr, e)
        If WSREC.UseCommonForm = True Then '경제객체 사용
            User공통서식관리1.sprUserListCellDoubleClick(spr, e)
        End If
        If WSREC.Setup153 = "Y" Then
            User서식1.sprUserListCellDoubleClick(spr, e)
        End If
    End Sub
    Private Sub sprUserList_SheetTabClick(sender As Object, e As FarPoint.Win.Spread.SheetTabClickEventArgs) Handles sprUserList1.SheetTabClick, sprUserList2.SheetTabClick
        ' The sheet must be made active before ListLoad, because the loaders read ActiveSheetIndex
        ' to choose the stop-date filter; the calls on sender are late-bound because it is typed
        ' As Object.
        If sender.ActiveSheetindex <> e.SheetTabIndex Then sender.activeSheetindex = e.SheetTabIndex
        ListLoad()
    End Sub
    Private Sub XTabUser1_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) _
        Handles XTabUser3.SelectedPageChanged, XTabUser1.SelectedPageChanged

        ' LoadRun stays False until the manager password is accepted, so tab changes before that
        ' reload nothing.
        If LoadRun = False Then Return
        UserID = Trim(txtUser.Text)
        If (String.IsNullOrWhiteSpace(UserID)) Then
            XTabUser1.SelectedTabPageIndex = 0
        End If
        If Trim(UserID) = "" Then
            '입력한 사용자 없으면 신규등록
            XTabUser1.SelectedTabPageIndex = 0
            Exit Sub
        End If
        ' Val turns BuCode into a number, so an empty or non-numeric code gives 0 and exits, as
        ' does any value above 99, before authorities or lists are loaded.
        If Val(BuCode) < 1 Or Val(BuCode) > 99 Then Exit Sub
        ' For a new ID, the authorities are loaded with "0" as the first argument and the current
        ' BuCode.
        If newID = True Then
            Call userAuthLoad("0", BuCode, False)
        End If
        '서식관리 Page Show or Visible Settings
        Tab서식관리.PageVisible = Tab서식관리PageVisible()
        ' Each call to Tab서식관리PageVisible can reset XTabUser3 to its first page, so the result of
        ' the second call can differ from the value just assigned only through that reset; when it
        ' is visible, XTabUser2 moves to its third page.
        If Tab서식관리PageVisible() Then
            XTabUser2.SelectedTabPageIndex = 2
        End If

        ' XTabbtn and XAllTabbtn are flags taken from the captions of the currently selected
        ' pages.
        If XTabUser3.SelectedTabPage.Text = "서식권한" Then
            XTabbtn = True
        Else
            XTabbtn = False
        End If
        If XTabUser1.SelectedTabPage.Text = "권한등록" Then
            XAllTabbtn = True
        Else
            XAllTabbtn = False

        End If


        ' ListLoad runs last, after the tab selections above have been adjusted, because it
        ' branches on those captions.
        Call ListLoad()

    End Sub
    Private Function Tab서식관리PageVisible() As Boolean
        ' As a side effect, XTabUser3 is reset to its first page whenever XTabUser1 is on its
        ' first page, before its caption is tested.
        If XTabUser1.SelectedTabPageIndex = 0 Then XTabUser3.SelectedTabPageIndex = 0
        '일반권한 탭에서는 서식관리 페이지를 숨긴다
        If XTabUser3.SelectedTabPage.Text = "일반권한" Then
            Return False
        Else
            Return True
        End If

    End Function


    ' 패스워드 확인후 break
    Private Sub FreePassUser(Optional key As Boolean = False)


        ' Unlocks the form: LoadRun lets the tab-change handler run, and the tabs and command
        ' buttons become usable.
        LoadRun = True
        XTabUser1.Enabled = True
        XTabUser2.Enabled = True
        cmdSave.Enabled = True
        cmdDel.Enabled = True
        cmdCancel.Enabled = True
        cmdKita.Enabled = True
        ' The certificate management button is enabled and shown only when the trimmed Setup31 is
        ' "2" or "3"; otherwise it is left as it was.
        If Trim(WSREC.Setup31) = "2" Or Trim(WSREC.Setup31) = "3" Then '등록증 사용설정
            cmdCertMng.Enabled = True
            cmdCertMng.Visible = True
        End If

        ' When key is True the password box is hidden; the Enter handler passes False, so the box
        ' stays visible.
        If key = True Then txtManagerPass.Visible = False
        Call ListLoad()

        Call txtUser.Focus()

    End Sub
    '관리자 패스워드 
    Private Sub txtManagerPass_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtManagerPass.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Dim s = Trim(txtManagerPass.Text)
                ' Empty input is ignored without a message.
                If Trim(s) = "" Then Exit Sub

                ' Both sides go through UCase, so the comparison ignores letter case; only the
                ' typed value is trimmed.
                If UCase(s) = UCase(WSREC.PassWord) Then
                    Call FreePassUser(False)
                Else  '패스워드가 틀리면 리턴
                    ' A wrong password clears LoadRun and disables both tab controls, but the
                    ' command buttons are not changed here.
                    LoadRun = False
                    XTabUser1.Enabled = False
                    XTabUser2.Enabled = False
                    pelnodexModCommon.modCommon.Msg("패스워드가 틀립니다.", MessageBoxButtons.OK, 1, "")
                    txtManagerPass.Text = ""
                    txtManagerPass.Focus()
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Enter moves focus along the chain txtPass, txtName, cmbBuCode; setting Handled keeps the key
    ''' from reaching the text box.
    ''' </summary>
    Private Sub txtName_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        '이름에서 엔터키 입력시
        If e.KeyChar = Chr(13) Then
            cmbBuCode.Focus()
            e.Handled = True
        End If
    End Sub
    Private Sub txtPass_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPass.KeyPress
        '패스워드에서 엔터키 입력시
        If e.KeyChar = Chr(13) Then
            txtName.Focus()
            e.Handled = True
        End If
    End Sub
    '아이디 입력에서 엔터키 입력시---------------------------------------------------
    Private Sub txtUser_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUser.KeyDown
        Select Case e.KeyCode
            Case Keys.Tab, Keys.Enter, Keys.Down
                ' Tab, Enter and Down commit the typed ID, which becomes the shared UserID even
                ' when it is empty.
                Dim inputID = Trim(txtUser.Text) '아이디
                Dim inputName = Trim(txtName.Text) '이름
                UserID = inputID
                UserName = inputName
                '폼 이름 변경
                TextTitleUserIDorName(UserID)

                If Trim(inputID) <> "" Then
                    ' SendUserInfo runs before userRead and the list loads, so the three controls
                    ' already hold the new ID and name when they load.
                    Call SendUserInfo(inputID, inputName)
                    Call userRead(inputID)
                    GetAllusersFormsLoad()
                End If
                ' After the handler's own work, the focus is moved forward with a sent Tab; Up
                ' sends Shift+Tab to move back.
                Call SendKeys.Send("{TAB}")
            Case Keys.Up
                Call SendKeys.Send("+{TAB}")
        End Select
    End Sub
    ''' <summary>
    ''' 폼의 이름 변경
    ''' </summary>
    ''' <param name="targetID">사용자ID</param>
    Private Sub TextTitleUserIDorName(targetID As String)

        ' The ID is passed as the @userID parameter instead of being concatenated into the query
        ' text.
        Dim sql As String
        sql = $"
    SELECT * FROM Member
    WHERE user_id = @userID "
        Dim member = DpQueryFirst(Of pelnodexModels.Cs2002.Member)(myCon, sql, New With {.userID = targetID}, "cs2002")
        ' When no member matches, member is Nothing; the ?. operator keeps that from throwing, and
        ' the plain title is used instead.
        If Not String.IsNullOrWhiteSpace(member?.Id) Then
            ' For a found ID "A01", the caption becomes "사용자관리(" + _mUsrR.ID + ") - ID [ A01 ],
            ' Name [ " + member name + " ]".
            Me.Text = $"사용자관리({_mUsrR.ID}) - ID [ {targetID} ], Name [ {member?.Name} ]"
        Else

            Me.Text = $"사용자관리({_mUsrR.ID})"
        End If

    End Sub
    ''' <summary>
    ''' Copies the same ID and name into all three embedded controls, whatever the feature flags are
    ''' set to.
    ''' </summary>
    Private Sub SendUserInfo(uID As String, uName As String)
        User제증명관리1.uID = uID
        User제증명관리1.uName = uName
        User공통서식관리1.uID = uID
        User공통서식관리1.uName = uName
        User서식1.uID = uID
        User서식1.uName = uName

    End Sub
    '사인을 그린다.
    '===============================================================================================
    Private Sub imgSign_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles imgSign.MouseMove
        ' A new pen is created on every move event and disposed at the end of the handler.
        Dim pen = New Pen(Brushes.Black, 2)
        If e.Button = MouseButtons.Left Then
            Try
                ' While the left button is held, each move draws a segment from the previous point
                ' to the current one; any exception while drawing is swallowed.
                img.point1 = img.point2
                img.point2 = e.Location
                imgSign.Image = img.bit
                pen.EndCap = LineCap.Round
                img.g.SmoothingMode = SmoothingMode.AntiAlias
                img.g.PixelOffsetMode = PixelOffsetMode.HighQuality
                img.g.DrawLine(pen, img.point1, img.point2)
            Catch : End Try
        Else
            ' Without the button, only the position is tracked, so the next stroke starts at the
            ' pointer and not at the end of the last stroke.
            img.point2 = e.Location
        End If
        pen.Dispose()
    End Sub
    Private Sub ListLoad()
        Dim Symd As String '기준일자
        Dim BuTabText As String '부서별 아이디별 탭
        Dim SubTabText As String '권한/서식관리/제증명권한
        ' Today's date as eight-digit yyyyMMdd text; it is passed as the reference date for the
        ' stop-date filter.
        Symd = Format(Date.Today, "yyyyMMdd")

        BuTabText = XTabUser1.SelectedTabPage.Text
        BuTabText = XTabUser2.SelectedTabPage.Text
        SubTabText = XTabUser3.SelectedTabPage.Text

        ' The branch follows the caption of XTabUser2's selected page: the ID view, the department
        ' view, or form management, where XTabUser3's caption picks the list.
        Select Case BuTabText
            Case "아이디별"
                Call userLoad(Symd)
            Case "부서별"
                Call userLoadFromBuseo(Symd)
            Case "서식관리"
                User서식조회1.FormLoad(SubTabText)
                ' Only the three permission sub-tabs call UsersLoad, which colours the IDs that
                ' hold that permission.
                If SubTabText = "서식권한" OrElse SubTabText = "제증명권한" OrElse SubTabText = "공통서식권한" Then
                    Call UsersLoad() '각 서식에 권한 있는 ID 칼러표시
                End If

        End Select

    End Sub
    Private Sub FormatListLoad()
        ' Reloads the user and all three controls without checking the feature flags that
        ' GetAllusersFormsLoad uses.
        Call userRead(UserID)
        '제증명관리-----------------------------------
        User제증명관리1.UserFormsLoad(UserID, UserName)
        '경제객체오브젝트-----------------------------

        User공통서식관리1.SelectedTabLoad(UserID, UserName)
        User서식1.userFormsLoad(UserID, UserName)

    End Sub
    Private Sub userLoad(ByVal Symd As String)   '기준일자
        Dim rs As DataTable
        Dim ActiveSht As Integer
        Dim strSql As String
        Dim sToday As String
        ' Only the active sheet is cleared, and its index also decides which users are selected.
        ActiveSht = sprUserList1.ActiveSheetIndex
        sprUserList1.Sheets(ActiveSht).RowCount = 0
        sToday = Format(Date.Today, "yyyyMMdd") '기준일자

        ' buseo joins the department code with its kt name (code prefix '18'). sebumyung uses the
        ' latest doctor record in force today for department '06', the ward name for '11' ('00' is
        ' shown as all wards), and otherwise the kt name with prefix '19'. part prefixes the code
        ' with a label.
        strSql = "
SELECT user_id, user_name, 
    CONCAT(user_bu,'   ',  (select kt_myung FROM kt where kt_code =CONCAT('18',user_bu))) buseo,
    CASE WHEN user_bu = '06' 
         THEN concat (user_jinchal, ' ', ( SELECT doctor_myung FROM doctor 
                                           WHERE doctor_code = user_jinchal
                                           AND (( doctor_jungji = '' AND doctor_ymd <= DATE_FORMAT(now(), '%Y%m%d') ) 
                                           OR ( doctor_jungji <> '' AND doctor_ymd <= DATE_FORMAT(now(), '%Y%m%d') AND doctor_jungji >=DATE_FORMAT(now(), '%Y%m%d') ))
                                           ORDER BY doctor_ymd DESC LIMIT 1) )
         WHEN user_bu = '11' 
         THEN CASE WHEN user_jinchal = '00' 
				       THEN '00 전 병동'
						 ELSE concat(user_jinchal, ' ', (SELECT bsb_stationname FROM bsbase 
                               WHERE bsb_index = '1' 
                               AND bsb_station = user_jinchal LIMIT 1 ))
						 END
         ELSE  CONCAT(user_jinchal, ' ', (SELECT kt_myung FROM kt WHERE kt_code =CONCAT('19',user_jinchal))) 
         END sebumyung, 
    CASE WHEN user_part ='0' THEN CONCAT(user_part, '일반사용자') 
         WHEN user_part='8' THEN CONCAT(user_part, '일반관리자') 
         ELSE CONCAT(user_part,'관리자') 
         END part,
    DATE_FORMAT(user_ymd,'%Y-%m-%d') as user_ymd,
    DATE_FORMAT(user_jungji, '%Y-%m-%d') as user_jungji, 
    DATE_FORMAT(user_indate, '%Y-%m-%d %H:%i:%s') as user_indate,
    user_inmanager, 
    DATE_FORMAT(user_etc4, '%Y-%m-%d %H:%i:%s')  redate,
    user_upmanager, 
    DATE_FORMAT(user_pwdate, '%Y-%m-%d %H:%i:%s')  as user_pwdate 
FROM member                        "

        ' Sheet index 1 lists users whose user_jungji is on or before today; any other sheet lists
        ' those whose user_jungji is after today.
        If ActiveSht = 1 Then
            strSql = strSql & " WHERE user_jungji <= '" & sToday & "' "
        Else
            strSql = strSql & " WHERE user_jungji > '" & sToday & "' "
        End If
        strSql = strSql & " ORDER BY user_id ASC "
        rs = My_SELECT(myCon, strSql, WSREC.DBDir)
        ' With no rows, the cleared sheet stays empty.
        If rs.Rows.Count = 0 Then
            rs = Nothing
            Exit Sub
        End If

        ' On the permission sub-tabs, rows are written one by one so each user can be coloured;
        ' any other tab binds the table directly.
        Select Case (XTabUser3.SelectedTabPage.Text)
            Case "서식권한", "제증명권한", "공통서식권한"


                ' RowCount grows by one before each write, so rws always points at the row just
                ' added.
                Dim rws = 0
                Dim sheet = sprUserList1.ActiveSheet
                sheet.RowCount = rws
                For Each row As DataRow In rs.Rows

                    With sheet
                        .RowCount += 1
                        Dim rowUserID, rowUserName, buseo, sebuname, part As String
                        Dim init_ymd, jungji, in_date, in_man, re_date, up_man, pwdate As String

                        ' Appending "" turns a DBNull value into an empty string before Trim.
                        rowUserID = Trim(row.Item("user_ID") & "")
                        rowUserName = Trim(row.Item("user_name") & "")
                        buseo = Trim(row.Item("buseo") & "")
                        sebuname = Trim(row.Item("sebumyung") & "")
                        part = Trim(row.Item("part") & "")
                        init_ymd = Trim(row.Item("user_ymd") & "")
                        jungji = Trim(row.Item("user_jungji") & "")
                        in_date = Trim(row.Item("user_indate") & "")
                        in_man = Trim(row.Item("user_inmanager") & "")
                        re_date = Trim(row.Item("redate") & "")
                        up_man = Trim(row.Item("user_upmanager") & "")
                        pwdate = Trim(row.Item("user_pwdate") & "")



                        ' Hyphens are removed so that sFormat can reapply the "0000-00-00" mask.
                        jungji = Replace(jungji, "-", "")
                        ' part keeps its label only when it starts with 8 or 9; for example,
                        ' "8일반관리자" stays, but "0일반사용자" or "5관리자" becomes "0".
                        Select Case Strings.Left(Trim(part), 1)
                            Case "8", "9"

                            Case Else
                                part = "0"
                        End Select

                        CellX(sheet, rws, "사용자ID").Value = rowUserID
                        CellX(sheet, rws, "사용자이름").Value = rowUserName
                        CellX(sheet, rws, "부서").Value = buseo
                        CellX(sheet, rws, "세부부서").Value = sebuname
                        CellX(sheet, rws, "소속").Value = part
                        CellX(sheet, rws, "등록일자").Value = init_ymd
                        CellX(sheet, rws, "중지일자").Value = sFormat(jungji, "0000-00-00")
                        CellX(sheet, rws, "최초등록일시").Value = in_date
                        CellX(sheet, rws, "등록담당자").Value = in_man
                        CellX(sheet, rws, "최종수정일시").Value = re_date
                        CellX(sheet, rws, "수정담당자").Value = up_man
                        CellX(sheet, rws, "비밀번호변경일자").Value = pwdate

                        Select Case XTabUser3.SelectedTabPage.Text
                            Case "서식권한"
                                ' Each sub-tab asks its own control whether the user holds that
                                ' permission, and a yes turns the whole row's text blue.
                                If User서식1.CFAuthExistChk(rowUserID, "") Then '2022-09-02 기존 빨간색->블루로 변경

                                    sheet.Cells(rws, 0, rws, sheet.ColumnCount - 1).ForeColor = Color.Blue
                                End If
                            Case "제증명권한"
                                If User제증명관리1.CerUserFormsExist(rowUserID) Then
                                    sheet.Cells(rws, 0, rws, sheet.ColumnCount - 1).ForeColor = Color.Blue
                                End If
                            Case "공통서식권한"
                                If User공통서식관리1.CFAuthExistChk(rowUserID, "") Then
                                    sheet.Cells(rws, 0, rws, sheet.ColumnCount - 1).ForeColor = Color.Blue
                                End If

                        End Select

                        rws = rws + 1
                    End With
                Next

            ' Bound mode shows the columns as the query returns them, without the part rewrite or
            ' colouring, and scrolls the view back to the top-left cell.
            Case Else
                With sprUserList1
                    .Sheets(ActiveSht).DataSource = rs
                    .SetViewportLeftColumn(0, 0)
                    .SetViewportTopRow(0, 0)

                End With
        End Select
    End Sub
    Private Sub userLoadFromBuseo(ByVal Symd As String) '기준일자

        Dim rs As DataTable
        Dim strSql As String

        Dim BeforeBu As String = ""
        Dim ActiveSht As Integer
        Dim i As Integer
        Dim user에disp서식권한 As userRecord
        '-----------------------------------------------
        user에disp서식권한 = New userRecord

        ' The active sheet is rebuilt from empty, with department header rows inserted.
        sprUserList2.ActiveSheet.RowCount = 0

        ActiveSht = sprUserList2.ActiveSheetIndex

        ' Ordering by department, then by ID, keeps each department's members together, which the
        ' header detection below relies on.
        strSql = " SELECT * FROM member "
        If ActiveSht = 1 Then
            strSql = strSql & " WHERE user_jungji <= '" & Symd & "' "
        Else
            strSql = strSql & " WHERE user_jungji > '" & Symd & "' "
        End If
        strSql = strSql & " ORDER BY user_bu ASC,  user_id ASC "
        '-------------------------------------------------------------------------------------
        rs = My_SELECT(myCon, strSql, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Exit Sub
        End If
        i = 0

        With sprUserList2
            .SuspendLayout()
            With .ActiveSheet
                For Each r As DataRow In rs.Rows
                    ' DoEvents keeps the window responsive during a long fill, but it also lets
                    ' other events run while the sheet is half built.
                    Application.DoEvents()
                    user에disp서식권한 = userReadFromRs(r)

                    .RowCount = i + 1
                    '부서-------------------------------------------
                    If Trim(BeforeBu) <> Trim(user에disp서식권한.Bu) Then
                        Dim chk As FarPoint.Win.Spread.CellType.CheckBoxCellType
                        chk = New FarPoint.Win.Spread.CellType.CheckBoxCellType
                        chk.Caption = buCodeNameSeek(user에disp서식권한.Bu)
                        chk.Picture.False = My.Resources.out_minuscol
                        chk.Picture.True = My.Resources.out_pluscol
                        .Cells(i, .Columns("부서").Index).CellType = chk
                        .Cells(i, .Columns("부서").Index).Value = True

                        .Cells(i, .Columns("부서코드").Index).Text = Trim(user에disp서식권한.Bu)
                        i = i + 1
                        .RowCount = i + 1
                        BeforeBu = Trim(user에disp서식권한.Bu)
                    End If
                    ' User rows are added hidden, so at first only the department header rows
                    ' show.
                    .Rows(i).Visible = False
                    .Cells(i, .Columns("사용자ID").Index).Text = Trim(user에disp서식권한.ID)
                    .Cells(i, .Columns("사용자이름").Index).Text = Trim(user에disp서식권한.Name)
                    .Cells(i, .Columns("세부부서").Index).Text = Trim(user에disp서식권한.Jinchal) & " " & sebuCodeNameSeek(user에disp서식권한.Bu, user에disp서식권한.Jinchal)

                    Select Case Trim(user에disp서식권한.Part)
                        Case "9"
                            .Cells(i, .Columns("소속").Index).Text = "9 관리자"
                        Case "8"
                            .Cells(i, .Columns("소속").Index).Text = "8 일반관리자"
                        Case Else
                            .Cells(i, .Columns("소속").Index).Text = "0 일반사용자"
                    End Select
                    '-----? new information-----------------------------
                    .Cells(i, .Columns("등록일자").Index).Text = Format(Val(user에disp서식권한.Ymd), "000-00-00")
                    .Cells(i, .Columns("중지일자").Index).Text = Format(Val(user에disp서식권한.Jungji), "000-00-00")
                    .Cells(i, .Columns("최초등록일시").Index).Text = Format(Val(user에disp서식권한.inDate), "000-00-00 00:00:00")
                    .Cells(i, .Columns("등록담당자").Index).Text = Trim(user에disp서식권한.inManager)
                    .Cells(i, .Columns("최종수정일시").Index).Text = Format(Val(user에disp서식권한.reDate), "000-00-00 00:00:00")
                    .Cells(i, .Columns("수정담당자").Index).Text = Trim(user에disp서식권한.upManager)
                    .Cells(i, .Columns("부서코드").Index).Text = Trim(user에disp서식권한.Bu)
                    '비밀번호변경일자
                    .Cells(i, .Columns("비밀번호변경일자").Index).Text = IIf(Val(user에disp서식권한.pwDate) > 0, Format(Val(user에disp서식권한.pwDate), "0000-00-00 00:00:00"), "")
                    '기준일자 지난 사용자 색깔 표시
                    If Trim(user에disp서식권한.Jungji) < Trim(Symd) Then
                        .Cells(i, 0, i, .ColumnCount - 1).BackColor = Color.FromArgb(216, 200, 144) 'aqua
                    End If

                    ' The permission colouring matches userLoad, so both views mark the same users
                    ' in blue.
                    Select Case XTabUser3.SelectedTabPage.Text
                        Case "서식권한"
                            If User서식1.CFAuthExistChk(user에disp서식권한.ID, "") Then '2022-09-02 기존 빨간색->블루로 변경

                                .Cells(i, 0, i, .ColumnCount - 1).ForeColor = Color.Blue
                            End If
                        Case "제증명권한"
                            If User제증명관리1.CerUserFormsExist(user에disp서식권한.ID) Then
                                .Cells(i, 0, i, .ColumnCount - 1).ForeColor = Color.Blue
                            End If
                        Case "공통서식권한"
                            If User공통서식관리1.CFAuthExistChk(user에disp서식권한.ID, "") Then
                                .Cells(i, 0, i, .ColumnCount - 1).ForeColor = Color.Blue
                            End If

                    End Select


                    ' i advances once per user row, in addition to the advance made for a header
                    ' row.
                    i = i + 1
                Next
            End With
            ' ResumeLayout pairs with the SuspendLayout called before the loop.
            .ResumeLayout()
        End With

        rs = Nothing

    End Sub

End Class
