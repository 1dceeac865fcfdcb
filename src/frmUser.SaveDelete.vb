' Lists, saves and deletes users on frmUser against the member table and the per-program authority
' table authnew. UsersLoad fills SvListBu with members whose stop date is later than today. It can
' group them under department header rows, and it colors a row blue when the selected tab's
' sub-control reports authority for that user. userSave validates the form, inserts or updates the
' member row with the signature as a blob, and logs the save. It then ends the linked employee
' record and syncs each sprUserAuth row into authnew through spreadToType. userDelete removes the
' member and its authnew rows, and every string spliced into SQL here goes through SqlText first.
Option Explicit On

Imports pelnodexCalculateStructure.modStruct
Imports pelnodexCalculateStructure.modFormdata
Imports pelnodexModCommon
Imports pelnodexModCommon.CsLog
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread
Imports pelnodexModels
Imports DevComponents.DotNetBar
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Escapes text for a single-quoted SQL literal by doubling backslashes and then apostrophes,
    ''' so O'Brien becomes O''Brien and a\b becomes a\\b; Nothing yields an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("\", "\\").Replace("'", "''")
    End Function

    ' 스프레드 시트 체크박스 라디오박스 크기 변경
    Private Sub SetCheckBoxCellPicture(ByVal cell As FarPoint.Win.Spread.CellType.CheckBoxCellType, ByVal image As Image, ByVal ParamArray pictureIndexes() As CheckBoxPictureIndex)
        ' Puts the same image on every listed picture state, so one call covers the enabled,
        ' focused and mouse-over variants.
        For Each pictureIndex As CheckBoxPictureIndex In pictureIndexes
            cell.Picture(pictureIndex) = image
        Next
    End Sub
    ''' <summary>
    ''' Builds a captioned checkbox cell type whose three checked states all show check_image and
    ''' whose three unchecked states show non_check_image, so the box looks the same idle, focused
    ''' or hovered.
    ''' </summary>
    Private Function CreateCheckBoxCellType(ByVal caption As String) As CheckBoxCellType
        Dim cellType As New CheckBoxCellType
        cellType.Caption = caption

        Me.SetCheckBoxCellPicture(cellType, My.Resources.check_image, CheckBoxPictureIndex.CheckedEnabled, CheckBoxPictureIndex.CheckedFocused, CheckBoxPictureIndex.CheckedMouseOver)
        Me.SetCheckBoxCellPicture(cellType, My.Resources.non_check_image, CheckBoxPictureIndex.UncheckedEnabled, CheckBoxPictureIndex.UncheckedFocused, CheckBoxPictureIndex.UncheckedMouseOver)

        Return cellType
    End Function
    ''' <summary>
    ''' Reloads SvListBu with members whose user_jungji is later than today. Both sides are
    ''' fixed-width yyyyMMdd text, so the string comparison follows date order.
    ''' </summary>
    Private Sub UsersLoad()
        Dim uRs As DataTable = Nothing
        Dim sql As String = ""
        Dim ServerTime As String = Format(DateTime.Now, "yyyyMMdd")

        Dim pString As String = ""
        ' The department view is chosen when the active sheet of sprUserList2 is named 부서별, and it
        ' changes both the sort order and the row layout below.
        Dim isSheet As Boolean = IIf(sprUserList2.ActiveSheet.SheetName = "부서별", True, False)
        Dim saveBu As String = ""

        ' userRow holds the last written row; starting at -1 makes the first increment land on row
        ' 0.
        Dim userRow As Integer = -1

        '컨테이너 재설정
        With SvListBu
            .RowCount = 0
        End With

        sql = " SELECT * FROM member "
        sql &= " WHERE user_jungji > '" & ServerTime & "' "
        If isSheet = True Then
            sql &= " ORDER BY user_bu, user_id ASC "
        Else
            sql &= " ORDER BY user_id ASC "
        End If

        uRs = My_SELECT(myCon, sql, WSREC.DBDir)
        ' With no active members the list is left empty.
        If uRs.Rows.Count = 0 Then
            uRs = Nothing
            Return
        End If

        ' The starting row count equals the member count, but header rows in the department view
        ' can push past it. Each write below therefore grows the sheet by 100 rows when needed,
        ' and the surplus is trimmed at the end.
        SvListBu.RowCount = uRs.Rows.Count

        For Each row As DataRow In uRs.Rows
            Dim uRecord As New MemberModel

            uRecord.ID = Trim(row("user_id") & "")
            uRecord.Name = Trim(row("user_name") & "")
            uRecord.Bu = Trim(row("user_bu") & "")
            ' The department name is looked up in kt under "18" followed by the department code,
            ' e.g. department 05 gives kt_code 1805.
            uRecord.Buname = ktSeek("18" & uRecord.Bu)
            uRecord.Jinchal = Trim(row("user_jinchal") & "")
            uRecord.Jungji = Trim(row("user_jungji") & "")
            ' A stop date whose first four characters compare above "3000", such as the 99981231
            ' default that userSave writes, is shown blank.
            If Strings.Left(uRecord.Jungji, 4) > "3000" Then uRecord.Jungji = ""

            If isSheet = True Then '부서별
                ' A change of department code writes a header row holding the department name
                ' spanned across all columns. This grouping depends on ORDER BY user_bu, which
                ' keeps each department's users contiguous.
                If Not saveBu = uRecord.Bu Then
                    userRow += 1
                    If userRow >= SvListBu.RowCount Then
                        SvListBu.RowCount += 100
                    End If
                    SvListBu.SetText(userRow, SvListBu.Columns("C").Index, uRecord.Buname)
                    SvListBu.AddSpanCell(userRow, SvListBu.Columns("C").Index, 1, SvListBu.ColumnCount)
                End If

                userRow += 1
                If userRow >= SvListBu.RowCount Then
                    SvListBu.RowCount += 100
                End If
                SvListBu.SetText(userRow, SvListBu.Columns("사용자ID").Index, uRecord.ID)

                ' Remembers the department so the next user is only given a header when the code
                ' changes.
                saveBu = uRecord.Bu
            Else
                userRow += 1
                If userRow >= SvListBu.RowCount Then
                    SvListBu.RowCount += 100
                End If
                SvListBu.Cells.Item(userRow, SvListBu.Columns("사용자ID").Index).Value = uRecord.ID
                SvListBu.Cells.Item(userRow, SvListBu.Columns("부서").Index).Value = uRecord.Bu & " " & uRecord.Buname
            End If

            ' Keeps the whole MemberModel on the row's first cell.
            SvListBu.Cells.Item(userRow, 0).Tag = uRecord
            SvListBu.Cells.Item(userRow, SvListBu.Columns("사용자이름").Index).Value = uRecord.Name

            ' When sebuCodeNameSeek finds no detail-department name, the cell is blanked instead
            ' of showing a bare code.
            pString = sebuCodeNameSeek(uRecord.Bu, uRecord.Jinchal)
            If pString = "" Then
                SvListBu.Cells.Item(userRow, SvListBu.Columns("세부부서").Index).Value = ""
            Else
                SvListBu.Cells.Item(userRow, SvListBu.Columns("세부부서").Index).Value = uRecord.Jinchal & " " & pString
            End If

            SvListBu.Cells.Item(userRow, SvListBu.Columns("중지일자").Index).Value = uRecord.Jungji

            ' Users who already have entries for the currently selected authority tab are colored
            ' blue. For 공통서식권한 the first cell's Tag is then replaced by the user ID string,
            ' overwriting the MemberModel stored above.
            Select Case XTabUser3.SelectedTabPage.Text
                Case "서식권한"
                    If User서식1.CFAuthExistChk(uRecord.ID, "") Then
                        SvListBu.Cells(userRow, 0, userRow, SvListBu.ColumnCount - 1).ForeColor = Color.Blue
                    End If
                Case "제증명권한"
                    If User제증명관리1.CerUserFormsExist(uRecord.ID) Then
                        SvListBu.Cells(userRow, 0, userRow, SvListBu.ColumnCount - 1).ForeColor = Color.Blue
                    End If
                Case "공통서식권한"
                    If User공통서식관리1.CFAuthExistChk(uRecord.ID, "") Then
                        modComSpread.CellX(SvListBu, userRow, 0, userRow, SvListBu.ColumnCount - 1).ForeColor = Color.Blue
                    End If

                    CellX(SvListBu, userRow, 0).Tag = uRecord.ID
            End Select
        Next
        ' Cuts the sheet back to the last row holding data, dropping the unused rows added in
        ' 100-row steps.
        SvListBu.RowCount = SvListBu.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1

        uRs = Nothing

    End Sub

    ''' <summary>
    ''' Returns the trimmed kt_myung of the kt row whose kt_code equals Code, or an empty string
    ''' when nothing matches. The declared type is Object, but the value is always text.
    ''' </summary>
    Function ktSeek(ByVal Code As String) As Object
        Dim ktRs As DataTable = Nothing
        Dim sql As String = ""
        Try
            sql = " SELECT * FROM kt "
            sql = sql & " WHERE kt_code = '" & SqlText(Code) & "' "

            ktRs = My_SELECT(myCon, sql, WSREC.DBDir)

        Catch ex As Exception
            ' A failed query is written to the error log before the row check below.
            ErrLog("csp제증명", "mod제증명.ktSeek()", sql, True)

        End Try

        If ktRs.Rows.Count = 0 Then
            ktRs = Nothing
            Return ""
        End If

        ktSeek = Trim(ktRs.Rows(0).Item("kt_myung") & "")

        ktRs = Nothing

    End Function
    ''' <summary>
    ''' Validates the form, then writes the member row and its program authorities. It returns True
    ''' on success, while any exception restores the cursor and returns False without a message.
    ''' </summary>
    Private Function userSave() As Boolean
        Dim sql As String = ""
        Dim uRecord As New pelnodexVarSetup.clsVarSetup.userRecord
        Dim i As Integer
        Dim auth As Boolean = False
        Dim newLoginTime As String = ""
        Dim Temp As String = ""
        Dim pPass(6) As String
        Dim tempID As String

        Dim imageBytes As Byte() = Nothing

        Try
            Call usrRecordClear(uRecord)
            uRecord.ID = Trim(txtUser.Text)

            If Trim(uRecord.ID) = "" Then
                Msg("사용자를 입력하세요", MessageBoxButtons.OK, 1, "")
                txtUser.Focus()
                Return False
            End If

            ' Uniqueness is only checked when the ID differs, ignoring case, from the ID kept in
            ' txtUser.Tag, so re-saving a user under its own ID passes.
            If uRecord.ID.ToUpper <> Trim(txtUser.Tag).ToUpper Then
                If IDExists(uRecord.ID) = True Then
                    Msg("이미 존재하는 아이디입니다.", MessageBoxButtons.OK, 1, "")
                    Return False
                End If
            End If

            ' A password is required only for a new user. Otherwise Pass stays cleared, and the
            ' UPDATE below never touches user_pass.
            If newID = True Then
                uRecord.Pass = Trim(txtPass.Text)
                If Trim(uRecord.Pass) = "" Then
                    Msg("비밀번호를 입력하세요", MessageBoxButtons.OK, 1, "")
                    txtPass.Focus()
                    Return False
                End If
            End If
            uRecord.Name = Trim(txtName.Text)
            If String.IsNullOrWhiteSpace(uRecord.Name) Then
                Msg("성명을 입력하세요", MessageBoxButtons.OK, 1, "")
                txtName.Focus()
                Return False
            End If

            uRecord.Bu = cmbBuCode.SelectedValue
            If Trim(uRecord.Bu) = "" Then
                Msg("부서코드를  선택하세요", MessageBoxButtons.OK, 1, "")
                cmbBuCode.Focus()
                Return False
            End If

            uRecord.Jinchal = cmbSebuCode.SelectedValue
            If Trim(uRecord.Jinchal) = "" Then
                ' With no selected value, the first two characters of the combo text serve as the
                ' code, e.g. "03 name" gives 03.
                uRecord.Jinchal = Strings.Left(cmbSebuCode.Text, 2)?.Trim()
                If uRecord.Jinchal = "" Then
                    Msg("세부부서를 선택하세요", MessageBoxButtons.OK, 1, "")
                    cmbSebuCode.Focus()
                    Return False
                End If
            End If

            uRecord.Etc9 = cmbJikgub.SelectedValue

            If newID = True Then
                uRecord.Etc10 = ""
            End If

            uRecord.Part = Mid(cmbPart.Text, 1, 1)

            uRecord.Ymd = Format(dtpYmd.Value, "yyyyMMdd")
            ' The picker text loses its dashes, so yyyy-MM-dd becomes yyyyMMdd. Empty text stores
            ' 99981231, which UsersLoad shows blank.
            uRecord.Jungji = Replace(dtpJungji.Text, "-", "")
            If uRecord.Jungji = "" Then
                uRecord.Jungji = "99981231"
            End If

            uRecord.certID = Trim(txtCertId.Text)
            uRecord.certDN = Trim(txtCertDN.Text)

            uRecord.Etc7 = csCombo.SelectedValue(cmbReading, 0)
            uRecord.Etc8 = Me.txtMeditongId.Text.Trim

            ' newID is reassigned here, after validation. The password check above therefore used
            ' the earlier newID, while the insert-or-update choice and the log kind below use this
            ' one. A new user gets the server time as both inDate and pwDate.
            newID = IDSeek(uRecord.ID, uRecord.Pass, uRecord.inDate, uRecord.pwDate)
            If newID = True Then
                uRecord.inDate = ServerTimeSeek()
                uRecord.pwDate = Trim(uRecord.inDate)
            Else
                If Not UCase(tempID) = UCase(Temp) Then
                    newLoginTime = ServerTimeSeek()
                End If
            End If

            ' The pre-check ID and password are kept only when pre-check is enabled and the site
            ' setting is "3", and the UPDATE applies the same condition.
            If WSREC.preCheckUsing = True And Trim(WSREC.preCheckSite) = "3" Then
                uRecord.Etc1 = Trim(txtPreID.Text)
                uRecord.Etc3 = Trim(txtPrePwd.Text)
            End If

            Me.Cursor = Cursors.WaitCursor

            ' The signature is re-encoded as JPEG bytes, and auth decides whether the SQL carries
            ' a ? placeholder for them or NULL.
            If imgSign.Image Is Nothing Then
                auth = False
            Else
                imageBytes = ImageToBytes(New Bitmap(imgSign.Image), Imaging.ImageFormat.Jpeg)
                auth = True
            End If

            If newID = True Then
                ' REPLACE INTO overwrites any row with the same key, and the column list must stay
                ' in the same order as the VALUES list. The password is stored as a SHA256 hash,
                ' user_signpath as empty, user_lock as '3' and user_inmanager as the logged-in
                ' user.
                sql = " REPLACE INTO member "
                sql = sql & " ( user_id, user_pass, user_jinchal, user_bu, user_name, user_jungji, user_part, user_sign, user_signpath, user_etc1, user_etc2, user_indate, user_pwdate, user_etc3, user_etc4, user_etc5, "
                sql = sql & " user_certid, user_certpass, user_certdn, user_certssn, user_certstatus, user_certsymd, user_certeymd, user_certnumber, user_certdate, user_lock, user_lockdate, user_prevpass, user_ymd, "
                sql = sql & " user_inmanager, user_upmanager, user_etc6, user_etc7, user_etc8, user_etc9, user_etc10 ) "
                sql = sql & " VALUES ( "
                sql = sql & " '" & SqlText(uRecord.ID) & "', '" & passwordEncryption("SHA256", uRecord.Pass) & "', '" & SqlText(uRecord.Jinchal) & "', '" & SqlText(uRecord.Bu) & "', '" & SqlText(uRecord.Name) & "', '" & SqlText(uRecord.Jungji) & "', '" & SqlText(uRecord.Part) & "', "
                If auth = True Then
                    sql = sql & vbCrLf & " ?, "
                Else
                    sql = sql & vbCrLf & " NULL, "
                End If
                sql = sql & " '', '" & SqlText(uRecord.Etc1) & "', '" & SqlText(uRecord.Etc2) & "', '" & SqlText(uRecord.inDate) & "', '" & SqlText(uRecord.pwDate) & "', '" & SqlText(uRecord.Etc3) & "', '" & SqlText(uRecord.Etc4) & "', '" & SqlText(uRecord.Etc5) & "', '" & SqlText(uRecord.certID) & "', '" & SqlText(uRecord.certPass) & "', '" & SqlText(uRecord.certDN) & "', "
                sql = sql & " '" & SqlText(uRecord.certSSN) & "', '" & SqlText(uRecord.certStatus) & "', '" & SqlText(uRecord.certSymd) & "', '" & SqlText(uRecord.certEymd) & "', '" & SqlText(uRecord.certNumber) & "', '" & SqlText(uRecord.certDate) & "', '3', '" & SqlText(uRecord.lockDate) & "', '" & SqlText(uRecord.prevPass) & "', "
                sql = sql & " '" & SqlText(uRecord.Ymd) & "', '" & SqlText(_mUsrR.ID) & "', '" & SqlText(uRecord.upManager) & "', '" & SqlText(uRecord.Etc6) & "', '" & SqlText(uRecord.Etc7) & "', '" & SqlText(uRecord.Etc8) & "', '" & SqlText(uRecord.Etc9) & "', '" & SqlText(uRecord.Etc10) & "' ) "
            Else
                ' The update leaves the password, registration dates and all certificate fields
                ' except certid and certdn unchanged. user_etc4 receives the database's current
                ' time as yyyyMMddHHmmss.
                sql = " UPDATE member SET "

                If WSREC.preCheckUsing = True And Trim(WSREC.preCheckSite) = "3" Then
                    sql = sql & " user_etc1 = '" & SqlText(uRecord.Etc1) & "', "
                    sql = sql & " user_etc3 = '" & SqlText(uRecord.Etc3) & "', "
                End If
                sql = sql & " user_jinchal = '" & SqlText(uRecord.Jinchal) & "', "
                sql = sql & " user_bu = '" & SqlText(uRecord.Bu) & "', "
                sql = sql & " user_name = '" & SqlText(uRecord.Name) & "', "
                sql = sql & " user_ymd = '" & SqlText(uRecord.Ymd) & "', "
                sql = sql & " user_jungji = '" & SqlText(uRecord.Jungji) & "', "
                sql = sql & " user_part = '" & SqlText(uRecord.Part) & "', "
                sql = sql & " user_upmanager = '" & SqlText(_mUsrR.ID) & "', "
                sql = sql & " user_etc4 = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), "
                sql = sql & " user_etc7 = '" & SqlText(uRecord.Etc7) & "', "
                sql = sql & " user_etc8 = '" & SqlText(uRecord.Etc8) & "', "
                sql = sql & " user_etc9 = '" & SqlText(uRecord.Etc9) & "', "
                sql = sql & " user_certid = '" & SqlText(uRecord.certID) & "', "
                sql = sql & " user_certdn = '" & SqlText(uRecord.certDN) & "', "

                If auth = True Then
                    sql = sql & vbCrLf & " user_sign = ? "
                Else
                    sql = sql & vbCrLf & " user_sign = NULL "
                End If

                sql = sql & " WHERE user_id = '" & SqlText(uRecord.ID) & "' "

            End If

            ' The statement runs through byteToBlobField together with imageBytes for the ?
            ' placeholder; with no signature the SQL holds NULL and imageBytes is Nothing.
            byteToBlobField(sql, imageBytes)

            Dim logKind As SaveLogKind = If(newID, SaveLogKind.UserInsert, SaveLogKind.UserUpdate)
            ' The log entry is an insert or an update according to newID and is keyed by user_id.
            Save(WSREC.DBDir, "member", logKind, uRecord.ID, $"AND user_id = '{SqlText(uRecord.ID)}'", "")

            SetTableModified(myCon, WSREC.DBDir)

            ' When an employee table exists, the linked record (emp_bcode 31, matched on user ID)
            ' ends one day before the stop date. Val then format "0000-00-00" turns 99981231 into
            ' 9998-12-31, which parses, so emp_eymd becomes 99981230.
            If TableExist(myCon, "", WSREC.DBDir, "employee", False) = True Then
                Dim dt As String = Format(Val(uRecord.Jungji), "0000-00-00")
                If IsDate(dt) Then
                    sql = " UPDATE employee SET "
                    sql = sql & " emp_eymd = '" & Format(CDate(dt).AddDays(-1), "yyyyMMdd") & "' "
                    sql = sql & " WHERE emp_bcode = '31' "
                    sql = sql & " AND emp_userid = '" & SqlText(uRecord.ID) & "' "
                    My_EXECUTE(myCon, sql, WSREC.DBDir)
                End If
            End If

            ' Converts each data row of the first authority sheet through spreadToType, and rows
            ' without a program name jump to CONTINUE_1.
            sprUserAuth.ActiveSheetIndex = 0
            For i = 0 To sprUserAuth.ActiveSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                Dim prAuth As New modBojo.userAuthRecord
                Dim oldAuthExist As Boolean
                prAuth = spreadToType(i, uRecord.ID)
                If Trim(prAuth.ProMyung) = "" Then GoTo CONTINUE_1

                oldAuthExist = modBojo.userAuthExist(uRecord.ID, prAuth.ProCode, prAuth.oldAuth)

                ' When progAuthChecked reports no authority, an existing authnew row with
                ' auth_index 1 is deleted and logged as D. If no row existed, nothing is written.
                If modBojo.progAuthChecked(prAuth.proAuth) = False Then ' 삭제
                    If oldAuthExist = True Then
                        sql = " DELETE FROM authnew "
                        sql = sql & vbCrLf & " WHERE auth_index = '1' "
                        sql = sql & vbCrLf & " AND auth_user = '" & SqlText(uRecord.ID) & "' "
                        sql = sql & vbCrLf & " AND auth_promyung = '" & SqlText(prAuth.ProMyung) & "' "

                        My_EXECUTE(myCon, sql, WSREC.DBDir)

                        Call authLogTableInsert(prAuth, "D", "", "A")
                    End If
                Else
                    ' An existing row is rewritten and logged as U only when the flag string
                    ' changed between oldAuth and newAuth. A missing row is inserted and logged as
                    ' A.
                    If oldAuthExist = True Then
                        If Trim(prAuth.oldAuth) <> Trim(prAuth.newAuth) Then
                            Call authTableInsert(prAuth, "A")
                            Call authLogTableInsert(prAuth, "U", "", "A")
                        End If
                    Else
                        Call authTableInsert(prAuth, "A")
                        Call authLogTableInsert(prAuth, "A", "", "A")
                    End If
                End If

CONTINUE_1:
            Next i

            Me.Cursor = Cursors.Arrow

            Return True

        Catch ex As Exception
            ' The exception is not reported, so the caller only sees False.
            Me.Cursor = Cursors.Arrow

            Return False
        End Try

    End Function
    ''' <summary>
    ''' Reads one row of sheet 0. Column 0 is the program name and columns 1–6 are checkboxes for
    ''' authority, search, insert, update, delete and print, each mapped to "1" or "0". Column 7
    ''' holds the previous flag string, column 8 the program code and column 9 the sequence.
    ''' </summary>
    Private Function spreadToType(ByVal Row As Long, ByVal uID As String) As userAuthRecord
        Dim r As New modBojo.userAuthRecord

        Call uaRecordClear(r)

        With sprUserAuth.Sheets.Item(0)
            r.ProMyung = Trim(.Cells(Row, 0).Text) '프로그램명
            r.Auth = "0" '권한
            If .Cells(Row, 1).Value = True Then r.Auth = "1" '권한
            r.Search = "0" '조회
            If .Cells(Row, 2).Value = True Then r.Search = "1" '조회
            r.Insert = "0" '추가
            If .Cells(Row, 3).Value = True Then r.Insert = "1" '추가
            r.Update = "0" '수정
            If .Cells(Row, 4).Value = True Then r.Update = "1" '수정
            r.Delete = "0" '삭제
            If .Cells(Row, 5).Value = True Then r.Delete = "1" '삭제
            r.Printed = "0" '출력
            If .Cells(Row, 6).Value = True Then r.Printed = "1" '출력
            r.oldAuth = Trim(.Cells(Row, 7).Text) 'oldAuth
            r.ProCode = Trim(.Cells(Row, 8).Text) '프로그램코드
            r.ProSeq = Val(Trim(.Cells(Row, 9).Text))
        End With

        r.InUser = _mUsrR.ID
        r.User = uID

        ' newAuth joins proAuth in index order. With authority, search and print checked and the
        ' rest clear, slots 1–6 contribute 110001, which userSave compares against oldAuth.
        r.Index = "1"
        r.proAuth(1) = r.Auth
        r.proAuth(2) = r.Search
        r.proAuth(3) = r.Insert
        r.proAuth(4) = r.Update
        r.proAuth(5) = r.Delete
        r.proAuth(6) = r.Printed
        r.newAuth = Join(r.proAuth, "")
        spreadToType = r

    End Function
    ''' <summary>
    ''' Deletes the user named in txtUser and returns True. It returns False for an empty ID, an
    ''' unregistered user or a No answer at the confirmation.
    ''' </summary>
    Private Function userDelete() As Boolean
        Dim uRecord As String
        Dim uName As String
        Dim sql As String
        Dim uaRecord As New modBojo.userAuthRecord
        Dim uaRs As DataTable

        uRecord = Trim(txtUser.Text)
        uName = Trim(txtName.Text)

        If Trim(uRecord) = "" Then
            Msg("사용자 ID가 없습니다.!!", MessageBoxButtons.OK, 1, "")
            ToastNotification.Show(Me, "사용자  ID가 없습니다.", eToastPosition.MiddleCenter)
            txtUser.Focus()
            Return False
        Else
            If UserExist(uRecord) = False Then
                ToastNotification.Show(Me, "등록된 사용자가 아닙니다..!", eToastPosition.MiddleCenter)
                Return False
            Else
                If Msg("사용자 ID(`" & uRecord & "`)를 삭제하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                    Return False
                End If

                sql = " DELETE FROM member "
                sql = sql & vbLf & " WHERE user_id = '" & SqlText(uRecord) & "' "
                ' The member row is deleted first and the deletion is then logged under its
                ' user_id.
                My_EXECUTE(myCon, sql, WSREC.DBDir)

                Call Save(WSREC.DBDir, "member", SaveLogKind.UserDelete, uRecord, $"AND user_id = '{SqlText(uRecord)}'", "")

                ' The user's type-A authority rows are read and logged one by one as D before a
                ' single DELETE removes them, so the log keeps each row's content.
                sql = " SELECT * FROM authnew "
                sql = sql & vbLf & " WHERE auth_index = '1' "
                sql = sql & vbLf & " AND auth_gubun = 'A' "
                sql = sql & vbLf & " AND auth_user = '" & SqlText(uRecord) & "' "

                uaRs = My_SELECT(myCon, sql, WSREC.DBDir)
                If uaRs.Rows.Count > 0 Then
                    For Each row As DataRow In uaRs.Rows
                        uaRecord = uaReadFromRs(row)
                        Call authLogTableInsert(uaRecord, "D", "", "A")
                    Next
                    sql = " DELETE FROM authnew "
                    sql = sql & vbLf & " WHERE auth_index = '1' "
                    sql = sql & vbLf & " AND auth_gubun = 'A' "
                    sql = sql & vbLf & " AND auth_user = '" & SqlText(uRecord) & "' "

                    My_EXECUTE(myCon, sql, WSREC.DBDir)
                End If
                uaRs = Nothing

                ' After the authnew cleanup, each authority sub-control's Delete runs and a
                ' user-level log entry is written. The form is then cleared and the list reloaded.
                User서식1.Delete()
                User제증명관리1.Delete()
                User공통서식관리1.Delete()

                Call modBojo.authLogTableUserInsert(uRecord)

                userClear(False)
                ListLoad()
                Return True

            End If

        End If

    End Function
End Class
