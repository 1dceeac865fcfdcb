' Edits which common forms a user may use and with what rights. It keeps the grid on sprList's
' active sheet (reached through Sv) in step with the fixedformauth table and with the 'F' rows of
' authnew, and logs each change through authLogTableInsert. A user's rights are loaded into the
' grid, edited through the check-box columns, and written back by UsersSave and UserSave; the
' click handlers keep the 전체 flag and the 저장/삭제 pair consistent. Deleting a grid row normally only
' hides it, and UserSave then marks that form's stored row with ffa_dc '1' unless a visible row
' has the same code. baseSave and BaseLoad keep a separate set of defaults in authnew under
' auth_index '0', keyed by a code instead of a user id, and CFAuthChk turns one stored row into a
' single rights code. uID, uName and mUsrR are shared state read by the save and delete routines,
' so they must be set first.
Imports pelnodexModCommon.modCommon
Imports System.ComponentModel
Imports pelnodexModComSpread.modComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model


Public Class User공통서식관리

    ''' <summary>
    ''' Raised with no arguments by tabList_SelectedTabChanged.
    ''' </summary>
    Public Event SelectedTabBooleanValue()
    ''' <summary>
    ''' Record of the user doing the editing; its ID is written as ffa_inuser, ffa_upuser,
    ''' ffa_dcuser and auth_inuser, so it must be filled before any save or delete runs.
    ''' </summary>
    Friend mUsrR As pelnodexVarSetup.clsVarSetup.userRecord

    '탭검색을 위한 모델 ( 폼코드 ,조회,입력,삭제,인쇄 )
    Public Property _CFAuthModel As New CFAuthModel
    Public Property _CfAuthModelCommon As New CFAuthModelCommon
    ''' <summary>
    ''' Backing value for uID; the load, save and delete routines all act on this user id.
    ''' </summary>
    Public Property _ID As String
    Public Property _Name As String
    ''' <summary>
    ''' When True, SelectedAllVisible removes selected rows from the grid; when False it only hides
    ''' them, which lets UserSave later revoke their stored rights.
    ''' </summary>
    <DefaultValue(False)>
    Public Property ReMove As Boolean

    Public Property uID As String
        Get
            Return _ID
        End Get
        Set(value As String)
            _ID = value
        End Set
    End Property
    Public Property uName As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property

    ''' <summary>
    ''' Every grid routine reads and writes rows through this, so changing sprList.ActiveSheet
    ''' changes what they all act on.
    ''' </summary>
    Private ReadOnly Property Sv As SheetView
        Get
            Return sprList.ActiveSheet
        End Get
    End Property

    '쿼리에 넣을 문자열 값 이스케이프
    Private Shared Function SqlText(value As String) As String
        ' Doubles backslashes and single quotes so a value can sit inside a quoted SQL literal,
        ' and appending "" turns Nothing into an empty string; for example a'b\c becomes a''b\\c.
        Return (value & "").Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Delete-key handler reached from sprList_KeyDown: it does nothing on an empty grid and
    ''' otherwise hands off to SelectedAllVisible.
    ''' </summary>
    Private Sub DList_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        With Sv
            Dim mRow As Integer = .ActiveRowIndex
            If e.KeyCode = Keys.Delete Then
                If .RowCount = 0 Then GoTo NextStep

                SelectedAllVisible()
            End If
        End With
NextStep:

    End Sub

    ''' <summary>
    ''' Reloads the rights of the current uID, taking only the display name from the double-clicked
    ''' row's 사용자이름 column; nothing happens while uID is blank.
    ''' </summary>
    Public Sub sprUserListCellDoubleClick(spr As FpSpread, e As CellClickEventArgs)
        With spr.ActiveSheet
            If Trim(uID) = "" Then Exit Sub

            Dim UsName As String = CellX(spr.ActiveSheet, e.Row, "사용자이름").Value
            SelectedTabLoad(uID, UsName)

        End With
    End Sub
    ''' <summary>
    ''' Stores the user as the current one before filling the grid, so that later UserSave or Delete
    ''' calls act on this same user.
    ''' </summary>
    Public Sub SelectedTabLoad(UsID As String, UsName As String)

        uID = UsID
        uName = UsName

        UserFormsLoad(Me.Sv, UsID)
    End Sub
    '2016-02-19
    '사용자의 전체 서식권한을 표시하는 프로시저
    Public Sub UserFormsLoad(sv As SheetView, UserID As String)
        ' Only rows whose ffa_dc is not '1' are shown, sorted by form code; the grid is resized to
        ' the row count and every row is made visible, so rows hidden by earlier deletes are shown
        ' again.
        Dim sQry As String
        '기본 서식부터 표시
        sQry = String.Format(" SELECT * FROM fixedformauth WHERE ffa_id = '{0}' AND ffa_dc <> '1' ORDER BY ffa_formcode ", SqlText(UserID))
        Dim rs As DataTable = My_SELECT(myCon, sQry, WSREC.DBDir)

        ' With no rows the grid is emptied.
        If rs.Rows.Count = 0 Then
            sv.RowCount = 0
            Exit Sub
        End If

        With sv

            .RowCount = rs.Rows.Count

            Dim mRow As Integer
            For Each dr As DataRow In rs.Rows

                ' _CFAuthModel is reused as scratch space for each record, so after the loop it
                ' holds the values of the last row read.
                _CFAuthModel.Form = dr("ffa_formcode")
                _CFAuthModel.FormName = dr("ffa_formname")
                _CFAuthModel.AllAuth = dr("ffa_auth")
                _CFAuthModel.Read = dr("ffa_read")
                _CFAuthModel.Insert = dr("ffa_insert")
                _CFAuthModel.Delete = dr("ffa_delete")
                _CFAuthModel.Print = dr("ffa_print")

                .Rows(mRow).Visible = True
                CellX(sv, mRow, "서식명칭").Value = _CFAuthModel.FormName
                CellX(sv, mRow, "서식코드").Value = _CFAuthModel.Form
                ' When ffa_auth is '1', all five boxes are ticked regardless of the individual
                ' flags; otherwise 전체 is cleared and each other box follows its own flag, set as
                ' the string "True" or "False".
                If _CFAuthModel.AllAuth = "1" Then
                    CellX(sv, mRow, "전체").Value = True
                    CellX(sv, mRow, "조회").Value = True
                    CellX(sv, mRow, "저장").Value = True
                    CellX(sv, mRow, "삭제").Value = True
                    CellX(sv, mRow, "인쇄").Value = True
                Else
                    CellX(sv, mRow, "전체").Value = False
                    If _CFAuthModel.Read = "1" Then CellX(sv, mRow, "조회").Value = "True" Else CellX(sv, mRow, "조회").Value = "False"
                    If _CFAuthModel.Insert = "1" Then CellX(sv, mRow, "저장").Value = "True" Else CellX(sv, mRow, "저장").Value = "False"
                    If _CFAuthModel.Delete = "1" Then CellX(sv, mRow, "삭제").Value = "True" Else CellX(sv, mRow, "삭제").Value = "False"
                    If _CFAuthModel.Print = "1" Then CellX(sv, mRow, "인쇄").Value = "True" Else CellX(sv, mRow, "인쇄").Value = "False"
                End If
                mRow += 1
            Next

            .SetActiveCell(0, .ColumnCount)

        End With

    End Sub
    ''' <summary>
    ''' Looks up a member by id. On a hit it returns the trimmed user_name and fills the ByRef
    ''' outputs, with user_jinchal going to UserSebu. On a miss it returns "" and clears only
    ''' UserJungji, leaving UserBu and UserSebu as passed in. A failing query is logged through
    ''' ErrLog2.
    ''' </summary>
    Private Function UserNameSeek(User As String, Optional ByRef UserJungji As String = "",
                          Optional ByRef UserBu As String = "", Optional ByRef UserSebu As String = "") As String

        Dim rs As DataTable = Nothing
        Dim sQry As String = ""

        Try
            sQry = " SELECT user_name, user_jinchal, user_bu, user_jungji FROM member "
            sQry = sQry & " WHERE user_id = '" & pelnodexModCommon.modCommon.SqlStr(User, 0) & "' "
            rs = pelnodexModCommon.modCommon.My_SELECT(pelnodexModCommon.modCommon.myCon, sQry, pelnodexModCommon.modCommon.WSREC.DBDir)
        Catch ex As Exception
            pelnodexModCommon.modCommon.ErrLog2(sQry, True)
        End Try
        '-----------------------------------------------------------------------------------
        '해당아이디가 존재하지 않은 경우 처리
        '2020.09.1
        '2자리 아이디등의 경우 자동완성시 파싱 오류가 발생해서 등록되어있지 않은 아이디
        '입력시 예외처리
        If rs.Rows.Count = 0 Then

            UserJungji = ""
            UserNameSeek = ""

        Else

            With rs.Rows(0)
                UserJungji = Trim(.Item("user_jungji") & "")
                UserBu = Trim(.Item("user_bu") & "")
                UserSebu = Trim(.Item("user_jinchal") & "")
                UserNameSeek = Trim(.Item("user_name") & "")
            End With

        End If


    End Function
    '2016-03-11
    Public Function CFAuthExistChk(id As String, Optional Form As String = "") As Boolean

        ' Returns True when the user has at least one row not marked with ffa_dc '1', limited to
        ' the given form code when Form is not empty; UserSave uses the per-form case to choose
        ' between inserting and updating.
        Dim sQry As String = ""
        Dim rs As DataTable

        sQry = String.Format(" SELECT * FROM fixedformauth WHERE ffa_id = '{0}' ", SqlText(id))
        If Form <> "" Then
            sQry &= String.Format(" And ffa_formcode = '{0}' ", SqlText(Form))
        End If
        sQry &= " And ffa_dc <> '1' LIMIT 1"

        rs = My_SELECT(myCon, sQry, WSREC.DBDir)

        If rs.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Parameterised check for a row of the current uID and form; unlike CFAuthExistChk, it does
    ''' not look at ffa_dc.
    ''' </summary>
    Private Function ChekedList(ByVal form As String) As Boolean
        Dim sQry As String = " SELECT 1 FROM fixedformauth 
                       WHERE ffa_id = @uID 
                       AND ffa_formcode = @form "
        Return DpQueryFirst(Of Boolean)(myCon, sQry, New With {.uID = uID, .form = form}, "cs2002")

    End Function

    '2016-03-21
    '전체 서식을 저장하게 하면 좋지만 우선 처리 속도 향상을 위해 저장되었거나, 새로 추가된 서식만 처리하도록 한다.
    '해당서식을 스프레드의 첫 셀부터 찾아서 업데이트하거나, 인서트 후 삭제된 애들을 찾아서 업데이트한다.
    '그전에 해당아이디의 서식권한있는지 체크
    Public Sub UsersSave()

        ' Nothing is saved unless common forms are enabled in WSREC.
        If WSREC.UseCommonForm Then
            UserSave()
        End If

    End Sub

    ''' <summary>
    ''' Writes the grid for uID in two passes: visible rows are inserted or updated first, then
    ''' hidden rows are revoked.
    ''' </summary>
    Public Sub UserSave()

        Dim sQry As String = ""
        Dim id As String
        Dim seqDel As Integer

        With Sv

            ' Nothing is written when the grid has no rows or no data, when uID is blank, or when
            ' uID has no member row.
            If .RowCount <= 0 Then Exit Sub
            If .GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then Exit Sub
            If Trim(uID) = "" Then Exit Sub

            If UserExist(uID) = False Then Exit Sub

            ' 빈줄 만나면 무시할 변수
            Dim seq As Integer = 0 '순번

            Dim sh As SheetView
            sh = Sv
            '-------------------------------------------------------
            '행필터링 적용시 InsertSeq가 뒤죽박죽이 되므로 OrderBy
            '2020.09.16
            '-------------------------------------------------------
            Dim arr As New List(Of Integer)
            ' Hidden rows are rows deleted in the grid through SelectedAllVisible; they are set
            ' aside for the second pass instead of being saved.
            For row As Integer = 0 To Sv.RowCount - 1
                If sh.Rows(row).Visible = False Then
                    arr.Add(row)
                    Continue For
                End If

                Dim TDs As String = Trim(.GetText(row, 0))
                id = Trim(.GetText(row, 1))

                ' Rows with a blank form code are skipped and do not use up a sequence number.
                If Trim(id) = "" Then Continue For

                Dim AllAuth As String = If(CellX(sh, row, "전체").Value, "1", "0")
                Dim Read As String = If(CellX(sh, row, "조회").Value, "1", "0")
                Dim Insert As String = If(CellX(sh, row, "저장").Value, "1", "0")
                Dim Delete As String = If(CellX(sh, row, "삭제").Value, "1", "0")
                Dim Print As String = If(CellX(sh, row, "인쇄").Value, "1", "0")

                ' The record gets ProSeq before seq is incremented, but the authnew insert below
                ' uses the incremented value, so the first saved row has ProSeq 0 and auth_proseq
                ' 1.
                Dim userAuth As modBojo.userAuthRecord = spreadToType(row, seq)
                seq += 1
                '저장되지않았거나 삭제된자료인지 확인.
                If CFAuthExistChk(uID, id) = False Then

                    ' With no live row for this form, REPLACE writes a row with ffa_dc '0', the
                    ' editor as ffa_inuser and the current time as ffa_indate. It then adds the
                    ' matching authnew row under auth_index '1' and auth_gubun 'F', with
                    ' auth_update '0', and logs it as 'A'.
                    sQry = String.Format(" REPLACE INTO fixedformauth
                   (ffa_id, ffa_formcode, ffa_formname, ffa_auth, ffa_read, ffa_insert, ffa_delete, ffa_print, ffa_dc,
                   ffa_inuser, ffa_upuser, ffa_dcuser, ffa_indate, ffa_update, ffa_dcdate, 
                   ffa_etc1, ffa_etc2, ffa_etc3, ffa_etc4, ffa_etc5) VALUES 
                   ('{0}', '{1}', '{2}', '{3}', '{4}', '{5}', '{6}', '{7}', '0',
                   '{8}', '', '', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '', '', 
                   '', '', '', '', '') ", SqlText(uID), SqlText(id), SqlText(TDs), AllAuth, Read, Insert, Delete, Print, SqlText(mUsrR.ID))

                    My_EXECUTE(myCon, sQry, WSREC.DBDir)
                    sQry = String.Format("REPLACE INTO authnew
          (auth_index, auth_user, auth_procode, auth_promyung, auth_proseq,
           auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print,
           auth_inuser, auth_etc1, auth_etc2, auth_etc3, auth_gubun
          ) VALUES (
           '1', '{0}', '{1}', '{2}', '{3}', '{4}', '{5}', '{6}', '0', '{7}', '{8}' , '{9}', '', '', '', 'F'
          )", SqlText(uID), SqlText(id), SqlText(TDs), seq, AllAuth, Read, Insert, Delete, Print, SqlText(mUsrR.ID))

                    My_EXECUTE(myCon, sQry, WSREC.DBDir)
                    authLogTableInsert(userAuth, "A", "", "F")
                Else
                    ' A live row exists, so only the five flags and the updater fields change; the
                    ' form name and the insert fields keep their stored values.
                    sQry = String.Format(" UPDATE fixedformauth SET 
                     ffa_auth = '{0}',
                     ffa_read = '{1}',
                     ffa_insert = '{2}',
                     ffa_delete = '{3}',
                     ffa_print = '{4}',
                     ffa_upuser = '{5}',
                     ffa_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
                     WHERE ffa_id = '{6}'
                     AND ffa_formcode = '{7}'
                     AND ffa_dc <> '1' ", AllAuth, Read, Insert, Delete, Print, SqlText(mUsrR.ID), SqlText(uID), SqlText(id))

                    My_EXECUTE(myCon, sQry, WSREC.DBDir)

                    '로그테이블과 개별권한테이블에 기록
                    Dim uex As Boolean
                    '권한 정보가 있으면 로그테이블에 기록
                    uex = userAuthExist(uID, userAuth.ProCode, userAuth.oldAuth)
                    ' authnew is rewritten and logged only when the row has some right ticked or
                    ' userAuthExist reports stored rights; the log type is 'A' when oldAuth equals
                    ' newAuth and 'U' otherwise.
                    If modBojo.progAuthChecked(userAuth.proAuth) OrElse uex Then
                        authTableInsert(userAuth, "F")
                        If Trim(userAuth.oldAuth) = Trim(userAuth.newAuth) Then
                            authLogTableInsert(userAuth, "A", "", "F")
                        Else
                            authLogTableInsert(userAuth, "U", "", "F")
                        End If
                    End If


                End If


            Next

            '전체서식보다 추가권한이 많은 경우 생기는 경우를 replace처리안하면
            '전체삭제처리됨.

            For row As Integer = 0 To arr.Count - 1
                ' A hidden row is revoked only when no visible row carries the same code. InserRow
                ' checks visible rows only, so a form hidden earlier can be added again, and
                ' without this check the added form would be revoked.
                id = CellX(sh, arr(row), "서식코드").Value
                If DataChk(id) = False Then
                    Dim pro_myung As String = Trim(CellX(sh, arr(row), "서식명칭").Value)

                    ' Revoking sets ffa_dc to '1' with the editor and time, deletes the authnew
                    ' 'F' row under auth_index '1', and logs 'D' with the all-zero record from
                    ' DeleteUserType.
                    Dim usAuth As modBojo.userAuthRecord = DeleteUserType(id, pro_myung, seqDel)
                    seqDel += 1

                    sQry = String.Format(" UPDATE fixedformauth SET
                 ffa_dc = '1',
                 ffa_dcuser = '{0}',
                 ffa_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
                 WHERE ffa_id = '{1}'
                 AND ffa_formcode = '{2}' ", SqlText(mUsrR.ID), SqlText(uID), SqlText(id))
                    My_EXECUTE(myCon, sQry, WSREC.DBDir)
                    'authnew테이블 자료삭제
                    sQry = String.Format(" DELETE FROM authnew 
		    WHERE auth_index = '1' 
        AND auth_user = '{0}'
        AND auth_procode = '{1}'
	      And auth_gubun = 'F'", SqlText(uID), SqlText(id))
                    Call My_EXECUTE(myCon, sQry, WSREC.DBDir)
                    authLogTableInsert(usAuth, "D", "", "F")
                End If

            Next

        End With

    End Sub

    ''' <summary>
    ''' Returns True when any visible row carries this form code; hidden rows never match.
    ''' </summary>
    Private Function DataChk(ByVal form As String) As Boolean
        With Sv
            For row As Integer = 0 To .RowCount - 1
                If .Rows(row).Visible = False Then Continue For

                If form = CellX(Sv, row, "서식코드").Value Then
                    Return True
                End If
            Next
        End With
        Return False
    End Function

    ''' <summary>
    ''' Builds the log record for a revoked form: every right is '0', and proAuth slots 1 to 6
    ''' mirror Auth, Search, Insert, Update, Delete and Printed before being joined into newAuth.
    ''' </summary>
    Private Function DeleteUserType(code As String, myung As String, seq As Integer) As modBojo.userAuthRecord

        DeleteUserType = New modBojo.userAuthRecord

        modBojo.uaRecordClear(DeleteUserType)

        DeleteUserType.User = uID
        DeleteUserType.ProMyung = myung
        DeleteUserType.ProCode = code
        DeleteUserType.ProSeq = seq
        DeleteUserType.InUser = mUsrR.ID
        DeleteUserType.Auth = "0"
        DeleteUserType.Search = "0"
        DeleteUserType.Insert = "0"
        DeleteUserType.Update = "0"
        DeleteUserType.Delete = "0"
        DeleteUserType.Printed = "0"

        DeleteUserType.proAuth(1) = DeleteUserType.Auth
        DeleteUserType.proAuth(2) = DeleteUserType.Search
        DeleteUserType.proAuth(3) = DeleteUserType.Insert
        DeleteUserType.proAuth(4) = DeleteUserType.Update
        DeleteUserType.proAuth(5) = DeleteUserType.Delete
        DeleteUserType.proAuth(6) = DeleteUserType.Printed

        DeleteUserType.newAuth = Join(DeleteUserType.proAuth, "")

    End Function

    ''' <summary>
    ''' Works like spreadToType, but it compares cell values with True directly and does not trim
    ''' the name or code; Update is always '0'.
    ''' </summary>
    Private Function AllDeleteUserType(row As Integer, seq As Integer) As modBojo.userAuthRecord

        AllDeleteUserType = New modBojo.userAuthRecord

        modBojo.uaRecordClear(AllDeleteUserType)

        With Sv

            AllDeleteUserType.ProMyung = CellX(Sv, row, "서식명칭").Value
            AllDeleteUserType.ProCode = CellX(Sv, row, "서식코드").Value
            AllDeleteUserType.Auth = If(CellX(Sv, row, "전체").Value = True, "1", "0")
            AllDeleteUserType.Search = If(CellX(Sv, row, "조회").Value = True, "1", "0")
            AllDeleteUserType.Insert = If(CellX(Sv, row, "저장").Value = True, "1", "0")
            AllDeleteUserType.Update = "0"
            AllDeleteUserType.Delete = If(CellX(Sv, row, "삭제").Value = True, "1", "0")
            AllDeleteUserType.Printed = If(CellX(Sv, row, "인쇄").Value = True, "1", "0")

        End With

        AllDeleteUserType.User = uID
        AllDeleteUserType.ProSeq = seq
        AllDeleteUserType.InUser = mUsrR.ID

        AllDeleteUserType.proAuth(1) = AllDeleteUserType.Auth
        AllDeleteUserType.proAuth(2) = AllDeleteUserType.Search
        AllDeleteUserType.proAuth(3) = AllDeleteUserType.Insert
        AllDeleteUserType.proAuth(4) = AllDeleteUserType.Update
        AllDeleteUserType.proAuth(5) = AllDeleteUserType.Delete
        AllDeleteUserType.proAuth(6) = AllDeleteUserType.Printed

        AllDeleteUserType.newAuth = Join(AllDeleteUserType.proAuth, "")

    End Function

    '선택 서식권한을 적용(+)
    Public Sub InserRow(ByVal Form As String, ByVal FormName As String)
        ' Adds a form with all five rights ticked unless a visible row already has its code. The
        ' duplicate check runs only while column 1 is visible, and hidden rows with the same code
        ' never block the add.
        Dim RowVisibleCount As Integer = Sv.RowCount
        With Sv
            For row As Integer = 0 To Sv.RowCount - 1
                If Sv.GetRowVisible(row) AndAlso Sv.GetColumnVisible(1) Then
                    If CellX(Sv, row, "서식코드").Value = Form Then
                        Exit Sub
                    End If
                End If
            Next
            ' The new row goes at the old RowCount, so a grid of 5 rows gets index 5; if that cell
            ' already holds a code, one more row is inserted after it and used instead.
            RowVisibleCount = .RowCount
            .RowCount = RowVisibleCount + 1
            If Not String.IsNullOrWhiteSpace(CellX(Sv, RowVisibleCount, "서식코드").Value) Then
                RowVisibleCount = RowVisibleCount + 1
                Sv.AddRows(RowVisibleCount, 1)
            End If
            CellX(Sv, RowVisibleCount, "서식명칭").Value = FormName
            CellX(Sv, RowVisibleCount, "서식코드").Value = Form
            CellX(Sv, RowVisibleCount, "전체").Value = True
            CellX(Sv, RowVisibleCount, "조회").Value = True
            CellX(Sv, RowVisibleCount, "저장").Value = True
            CellX(Sv, RowVisibleCount, "삭제").Value = True
            CellX(Sv, RowVisibleCount, "인쇄").Value = True


            .SetActiveCell(RowVisibleCount, 0)
        End With

    End Sub

    '-------------------------------------------------------------------------------
    '기존 사용자 확인
    '-------------------------------------------------------------------------------
    Public Function UserExist(UserID As String) As Boolean

        ' Returns True when member has a row with this user_id; UserSave refuses to write for ids
        ' that fail this check.
        Dim sQry As String
        Dim rs As DataTable

        sQry = String.Format(" SELECT user_id FROM member WHERE user_id = '{0}' ", SqlText(UserID))
        rs = My_SELECT(myCon, sQry, WSREC.DBDir)

        If rs.Rows.Count = 0 Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Compares column 0 of each row with the id, ignoring case and including hidden rows.
    ''' </summary>
    Private Function UserSpreadExist(sv As SheetView, UserID As String) As Boolean

        With sv

            For i As Integer = 0 To .RowCount - 1
                If UCase(CellX(sv, i, 0).Value) = UCase(UserID) Then
                    Return True
                End If
            Next

        End With

        Return False

    End Function
    '사용자를 선택했을 때 해당서식탭이 생성되어 있으면 포커스를 주기위한 인덱스 처리
    '2016-02-19 java 처리
    Public Sub GetTabListIndex()

    End Sub

    '------------------------------------------------------------------
    '공통서식의 서식권한 확인
    '전 - 0/ 입력 - 1/ 조회 - 2/ 저장 - 3 / 삭제 - 4/ 인쇄 - 5
    '------------------------------------------------------------------
    ' 서식조회에 들어갔을때 조회권한 체크
    Public Function CFAuthChk(ByVal id As String, ByVal Form As String) As String
        ' Every code starting with B shares the rights stored under B1, and every code starting
        ' with D shares those stored under D1.
        If Strings.Left(Form, 1) = "B" Then Form = "B1"
        If Strings.Left(Form, 1) = "D" Then Form = "D1"

        Dim sQry As String = String.Format(" SELECT ffa_formcode, ffa_auth, ffa_read, ffa_insert, ffa_delete, ffa_print, ffa_dc FROM fixedformauth 
             WHERE ffa_id = '{0}' 
             AND ffa_formcode = '{1}' ", SqlText(id), SqlText(Form))
        Dim rs As DataTable = My_SELECT(myCon, sQry, WSREC.DBDir)

        ' Result codes: '0' when there is no row, the row is marked ffa_dc '1', or reading is not
        ' granted; '1' when ffa_auth is set; '2' for read only; '3' for read and print; '4' for
        ' read, insert and delete without print; '5' for any other mix with read. For example,
        ' read, insert and print gives '5'.
        If rs.Rows.Count = 0 Then
            Return "0"
        Else
            Dim ffa_auth As String = rs.Rows(0).Item("ffa_auth")
            Dim ffa_read As String = rs.Rows(0).Item("ffa_read")
            Dim ffa_insert As String = rs.Rows(0).Item("ffa_insert")
            Dim ffa_delete As String = rs.Rows(0).Item("ffa_delete")
            Dim ffa_print As String = rs.Rows(0).Item("ffa_print")


            If CStr(rs.Rows(0).Item("ffa_dc")) = "1" Then
                Return "0"
            Else
                If ffa_auth = "1" Then
                    Return "1"
                Else
                    If ffa_read = "1" Then
                        '201802 조회만 권한 허용 처리
                        '----------------------------------------------

                        If ffa_insert = "0" And ffa_delete = "0" And ffa_print = "0" Then
                            Return "2"

                        ElseIf ffa_insert = "0" And ffa_delete = "0" And ffa_print = "1" Then
                            Return "3"

                        ElseIf ffa_insert = "1" And ffa_delete = "1" And ffa_print = "0" Then
                            Return "4"

                        Else
                            Return "5"
                        End If
                    Else
                        Return "0"
                    End If
                End If
            End If

        End If

    End Function
    ' CFAuth테이블에 자료 존재유무 체크

    Public Function CFAuthDataExistchk() As Boolean
        ' Returns True when fixedformauth holds any row at all, marked rows included; the whole
        ' table is read to find out.
        Dim sQry As String = " SELECT * FROM fixedformauth "
        Dim rs As DataTable = My_SELECT(myCon, sQry, WSREC.DBDir)
        If rs.Rows.Count = 0 Then
            Return False
        Else
            Return True
        End If
    End Function


    Public Sub UserClear()
        With Sv
            ' With dataOnly set to True, only cell data is cleared before every row is dropped.
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0
        End With
    End Sub



#Region "스프레드 이벤트 처리"

    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick

        ' Left clicks on columns 0 and 1, header or cell, do nothing. A left click on a check-box
        ' column header toggles that whole column, and a right click on a cell opens ListconText
        ' at the pointer.
        If e.Column < 2 And e.Button = MouseButtons.Left Then Exit Sub

        With Sv
            If e.Button = MouseButtons.Left And e.ColumnHeader Then
                Call GetCheckBoxValue(e.Column)
            Else
                '우클릭 처리
                If e.Button = MouseButtons.Right Then
                    If e.ColumnHeader Then Exit Sub
                    ListconText.Show(MousePosition)

                End If
            End If

        End With


    End Sub

    ''' <summary>
    ''' Toggles a check-box column over every row, hidden ones included, choosing by how many cells
    ''' are False. If some but not all are False, only those are ticked; if none are, all are
    ''' cleared along with 전체; if all are, all are ticked and 전체 is set where columns 3 to 6 end up
    ''' ticked. For example, with 4 rows and 1 unticked, only that row changes.
    ''' </summary>
    Private Sub GetCheckBoxValue(column As Integer)
        With Sv
            Dim CheckFalseCount As Integer
            For i = 0 To Sv.RowCount - 1
                If CellX(Sv, i, column).Value = False Then
                    CheckFalseCount += 1
                End If
            Next
            If CheckFalseCount > 0 And CheckFalseCount <> Sv.RowCount Then
                For i = 0 To Sv.RowCount - 1
                    If CellX(Sv, i, column).Value = False Then
                        CellX(Sv, i, column).Value = True
                        ' Ticking column 2 also ticks columns 3 to 6 of the same row.
                        If column = 2 Then
                            For j = 3 To 6
                                CellX(Sv, i, j).Value = True
                            Next
                        Else
                            ' 저장 and 삭제 move together: if either one is ticked, both are ticked.
                            If CellX(Sv, i, "저장").Value = True OrElse CellX(Sv, i, "삭제").Value = True Then
                                CellX(Sv, i, "삭제").Value = True
                                CellX(Sv, i, "저장").Value = True
                            End If
                        End If
                    End If
                Next
            ElseIf CheckFalseCount = 0 Then
                '체크가 전부 되어있는 경우
                '모두 해제
                For i = 0 To Sv.RowCount - 1
                    CellX(Sv, i, column).Value = False
                    CellX(Sv, i, "전체").Value = False
                    If column = 2 Then
                        For j = 3 To 6
                            CellX(Sv, i, j).Value = False
                        Next
                    Else
                        ' When clearing, if either 저장 or 삭제 is off, both are turned off.
                        If CellX(Sv, i, "저장").Value = False OrElse CellX(Sv, i, "삭제").Value = False Then
                            CellX(Sv, i, "삭제").Value = False
                            CellX(Sv, i, "저장").Value = False
                        End If
                    End If

                Next
            ElseIf CheckFalseCount = Sv.RowCount Then
                '체크가 전부 해제 되어 있는 경우
                '모두 체크
                For i = 0 To Sv.RowCount - 1
                    Sv.Cells(i, column).Value = True
                    If column = 2 Then
                        For j = 3 To 6
                            CellX(Sv, i, j).Value = True
                        Next
                    Else
                        If CellX(Sv, i, "저장").Value = True OrElse CellX(Sv, i, "삭제").Value = True Then
                            CellX(Sv, i, "삭제").Value = True
                            CellX(Sv, i, "저장").Value = True
                        End If
                    End If
                    ' 전체 is recomputed from columns 3 to 6 only in this all-unticked case.
                    Dim All As Boolean = True
                    For k = 3 To 6
                        If CellX(Sv, i, k).Value = False Then
                            All = False
                        End If
                    Next
                    If All Then
                        CellX(Sv, i, "전체").Value = True
                    End If
                Next
            End If
        End With

    End Sub


    '서식체크시 전, 조회 처리
    Private Sub sprList_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprList.ButtonClicked
        ' Clicking 전체 (column 2) copies its new state to columns 3 to 6 and stops. Clicking column
        ' 4 or 5 copies 저장 into 삭제 or the reverse, keeping the pair equal. 전체 is then set only
        ' when columns 3 to 6 are all ticked. Clicks on columns 0 and 1 change nothing.
        Dim checkRowAll As Boolean = True
        '전체클릭시 전체체크 / 해제 처리
        If e.Column = 2 Then
            If CellX(Sv, e.Row, e.Column).Value = True Then
                For i = 3 To 6
                    CellX(Sv, e.Row, i).Value = True
                Next
            Else
                For i = 3 To 6
                    CellX(Sv, e.Row, i).Value = False
                Next
            End If
            Exit Sub
        ElseIf e.Column > 2 Then
            If e.Column = 4 Then

                If CellX(Sv, e.Row, "저장").Value = True Then
                    CellX(Sv, e.Row, "삭제").Value = True
                Else
                    CellX(Sv, e.Row, "삭제").Value = False
                End If

            ElseIf e.Column = 5 Then

                If CellX(Sv, e.Row, "삭제").Value = True Then
                    CellX(Sv, e.Row, "저장").Value = True
                Else
                    CellX(Sv, e.Row, "저장").Value = False
                End If

            End If
            For j = 3 To 6
                If CellX(Sv, e.Row, j).Value = False Then
                    checkRowAll = False
                End If

            Next
            If checkRowAll Then
                CellX(Sv, e.Row, "전체").Value = True
            Else
                CellX(Sv, e.Row, "전체").Value = False
            End If
        End If

    End Sub

    Private Sub tabList_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs)

        RaiseEvent SelectedTabBooleanValue()

    End Sub

#End Region

#Region "서식권한 일괄삭제"

    '-------------------------------------------------------------------------------
    '일괄권한 삭제
    '--------------------------------------------------------------------------------
    Public Sub DeleteBatchAuth(listID As List(Of String))

        ' For each listed user, marks all of that user's fixedformauth rows with ffa_dc '1'. It
        ' then deletes each authnew 'F' row under auth_index '1' returned by GetauthNewDelete and
        ' logs it as 'D'. Nothing happens when the grid is empty, although the grid's rows are not
        ' read.
        Dim sQry As String
        Dim intMaxLoop As Integer
        Dim intIdx As Integer
        Dim USER_ID As String

        With sprList.ActiveSheet

            If .RowCount <= 0 Then Exit Sub

            intMaxLoop = listID.Count - 1

            For intIdx = 0 To intMaxLoop

                USER_ID = listID(intIdx)

                sQry = String.Format(" UPDATE fixedformauth SET
               ffa_dc = '1',
               ffa_dcuser = '{0}',
               ffa_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
               WHERE 
               ffa_id = '{1}' ", SqlText(mUsrR.ID), SqlText(USER_ID))
                My_EXECUTE(myCon, sQry, WSREC.DBDir)

                '해당 자료를 로그와 개별권한테이블에 추가
                Dim usAuth As List(Of modBojo.userAuthRecord) = AuthNewRepository.GetauthNewDelete(USER_ID, "F")

                ' The records are fetched before this loop deletes them, so each 'D' log entry
                ' carries the rights as they were stored.
                For Each ua As modBojo.userAuthRecord In usAuth
                    sQry = String.Format("DELETE FROM authnew 
      WHERE auth_index = '1' 
      AND auth_user = '{0}'
      AND auth_procode = '{1}'
      AND auth_gubun = 'F'", SqlText(USER_ID), SqlText(ua.ProCode))
                    My_EXECUTE(myCon, sQry, WSREC.DBDir)

                    authLogTableInsert(ua, "D", "", "F")

                Next


            Next

        End With
    End Sub
    ''' <summary>
    ''' Does the same revocation as DeleteBatchAuth for uID alone, with no grid or confirmation
    ''' check; UserDelete is the wrapper that asks first.
    ''' </summary>
    Public Sub Delete()
        Dim sQry As String
        sQry = String.Format(" UPDATE fixedformauth SET
               ffa_dc = '1',
               ffa_dcuser = '{0}',
               ffa_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
               WHERE 
               ffa_id = '{1}' ", SqlText(mUsrR.ID), SqlText(uID))
        My_EXECUTE(myCon, sQry, WSREC.DBDir)

        '해당 자료를 로그와 개별권한테이블에 추가
        Dim usAuth As List(Of modBojo.userAuthRecord) = AuthNewRepository.GetauthNewDelete(uID, "F")

        For Each ua As modBojo.userAuthRecord In usAuth
            sQry = String.Format("DELETE FROM authnew 
      WHERE auth_index = '1' 
      AND auth_user = '{0}'
      AND auth_procode = '{1}'
      AND auth_gubun = 'F'", SqlText(uID), SqlText(ua.ProCode))
            My_EXECUTE(myCon, sQry, WSREC.DBDir)

            authLogTableInsert(ua, "D", "", "F")

        Next
    End Sub
    ''' <summary>
    ''' Asks for confirmation before calling Delete and returns True only when it ran; an empty grid
    ''' gives a message and False.
    ''' </summary>
    Public Function UserDelete()
        With sprList.ActiveSheet
            If .RowCount = 0 Then
                Msg("추가된 서식이 없습니다.!!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            If Msg(String.Format("{0}({1})의 공통서식 권한을 삭제하시겠습니까?", uID, uName), MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then
                Delete()
                Return True
            Else
                Return False
            End If

        End With
    End Function
    ''' <summary>
    ''' After a confirmation that lists the form names, revokes the grid's visible, non-blank forms
    ''' for every listed user. Every collected code is revoked for every user in one UPDATE.
    ''' </summary>
    Public Function UserDelBatch(ListID As List(Of String))

        With sprList.ActiveSheet

            Dim FormCode As String
            Dim FormName As String
            Dim lstFormCodes As New List(Of String)
            Dim lstFormNames As New List(Of String)

            With Sv

                If ListID.Count = 0 Then
                    Msg("사용자가 등록되지 않았습니다.", MessageBoxButtons.OK, 1, "")
                    Return False
                End If

                ' Rows after the last non-empty one are not read, and when GetLastNonEmptyRow
                ' gives -1 no row is read.
                For i As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    If .Rows(i).Visible = False Then Continue For
                    FormCode = CellX(Sv, i, "서식코드").Value
                    If FormCode = "" Then Continue For
                    FormName = CellX(Sv, i, "서식명칭").Value

                    lstFormCodes.Add(FormCode)
                    lstFormNames.Add(FormName)
                Next

                If lstFormCodes.Count = 0 Then
                    Msg("서식이 등록되지 않았습니다.", MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                If Msg("선택된 서식들의 권한을 삭제하시겠습니까?" & vbCrLf & vbCrLf & "(삭제할 서식리스트) : " & vbCrLf & String.Format("{0}", Join(lstFormNames.ToArray, vbCrLf)), MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then

                    Dim sQry As String

                    ' The IN lists are built by joining escaped values with "', '" inside the
                    ' quotes of the format, so users a and b give IN ('a', 'b').
                    sQry = String.Format(" UPDATE fixedformauth SET
               ffa_dc = '1',
               ffa_dcuser = '{0}',
               ffa_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') 
               WHERE ffa_id IN ('{1}') 
               AND ffa_formcode IN ('{2}') ", SqlText(mUsrR.ID), Join(ListID.Select(Function(x) SqlText(x)).ToArray, "', '"), Join(lstFormCodes.Select(Function(x) SqlText(x)).ToArray, "', '"))
                    My_EXECUTE(myCon, sQry, WSREC.DBDir)
                    For intIdx As Integer = 0 To ListID.Count - 1
                        ' authnew rows are looked up per user for the collected codes; each one is
                        ' then deleted and logged as 'D'.
                        Dim usAuth As List(Of modBojo.userAuthRecord) = AuthNewRepository.GetauthNewBatchDelete(ListID(intIdx), lstFormCodes, "F")

                        For Each ua As modBojo.userAuthRecord In usAuth
                            sQry = String.Format("DELETE FROM authnew 
             WHERE auth_index = '1' 
             AND auth_user = '{0}'
             AND auth_procode = '{1}'
             AND auth_gubun = 'F'", SqlText(ListID(intIdx)), SqlText(ua.ProCode))
                            My_EXECUTE(myCon, sQry, WSREC.DBDir)

                            authLogTableInsert(ua, "D", "", "F")

                        Next

                    Next
                    Return True

                Else
                    Return False
                End If

            End With

        End With
    End Function

#End Region

    '2016-04-20
    '사용자 서식권한에서 삭제
    Private Sub sprList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprList.KeyDown

        DList_KeyDown(sender, e)

    End Sub
    Friend Sub 삭제ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 삭제ToolStripMenuItem.Click
        SelectedAllVisible()
    End Sub

    ''' <summary>
    ''' Returns the rows selected at the active column, listed from the bottom up, so that
    ''' RemoveRows in SelectedAllVisible does not shift rows still waiting to be handled.
    ''' </summary>
    Private Function GetSelectedRows() As List(Of Integer)
        GetSelectedRows = New List(Of Integer)
        For i As Integer = Sv.RowCount - 1 To 0 Step -1
            If Sv.IsSelected(i, Sv.ActiveColumnIndex) Then
                GetSelectedRows.Add(i)
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns the index of the first visible row, or 0 when no row is visible.
    ''' </summary>
    Private Function Rowvisisbile()
        For i As Integer = 0 To Sv.RowCount - 1
            If Sv.Rows(i).Visible Then
                Return i
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Returns the index of the last visible row, or 0 when no row is visible.
    ''' </summary>
    Private Function GetTrueLastData()
        For i As Integer = Sv.RowCount - 1 To 0 Step -1
            If Sv.Rows(i).Visible Then
                Return i
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Returns the first visible row at or after the active row, or 0 when there is none.
    ''' </summary>
    Private Function ActiveRow()
        Dim fromRow As Integer = Sv.ActiveRowIndex
        For i As Integer = fromRow To Sv.RowCount - 1
            If Sv.Rows(i).Visible Then
                Return i
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Deletes grid rows. With ReMove set they are removed, so they never reach UserSave's
    ''' hidden-row pass and their stored rights stay as they are; otherwise they are hidden so that
    ''' UserSave revokes them. Nothing happens when the active row is already hidden, and with no
    ''' selection only the active row is hidden.
    ''' </summary>
    Private Sub SelectedAllVisible()

        If Sv.Rows(Sv.ActiveRowIndex).Visible = False Then Exit Sub

        Dim listSelectedRow As List(Of Integer) = GetSelectedRows()

        Dim afterRow As Integer = Sv.ActiveRowIndex + 1
        For Each row In listSelectedRow


            ' With ReMove set, each selected row is removed, from the bottom up.
            If ReMove Then
                Sv.RemoveRows(row, 1)
            Else
                ' For a single hidden row, focus moves to the next visible row, or to the new last
                ' visible row when it was the last one. With rows 0 to 4, hiding 2 moves focus to
                ' 3; hiding 4 gives ActiveRow 0 and lastrow 3, so focus goes to 3.
                Dim lastTrueRow As Integer = GetTrueLastData()
                Sv.Rows(row).Visible = False
                Dim visibleRow As Integer = Rowvisisbile()


                Dim activeRowIndex As Integer = ActiveRow()

                Dim lastrow As Integer = GetTrueLastData()

                If listSelectedRow.Count > 1 Then
                    ' With several selected rows, the active cell jumps to the row index plus the
                    ' selection count.
                    Sv.SetActiveCell(row + listSelectedRow.Count, Sv.ActiveColumnIndex)
                Else
                    For aRow As Integer = activeRowIndex To Sv.RowCount - 1
                        ' Return leaves the whole Sub as soon as focus sits on a visible row.
                        If Sv.Rows(Sv.ActiveRowIndex).Visible Then Return
                        If Sv.ActiveRowIndex = lastTrueRow Then
                            Sv.SetActiveCell(lastrow, Sv.ActiveColumnIndex)
                        Else
                            If aRow = visibleRow Then
                                Sv.SetActiveCell(visibleRow, Sv.ActiveColumnIndex)
                            Else
                                Sv.SetActiveCell(activeRowIndex, Sv.ActiveColumnIndex)
                            End If

                        End If
                    Next
                End If

            End If
        Next

        ' With no selection, the active row itself is hidden and focus moves as in the single-row
        ' case above.
        If ReMove = False And listSelectedRow.Count = 0 Then
            Dim lastTrueRow As Integer = GetTrueLastData()
            Sv.ActiveRow.Visible = False
            Dim visibleRow As Integer = Rowvisisbile()
            Dim activeRowIndex As Integer = ActiveRow()
            Dim lastrow As Integer = GetTrueLastData()
            For aRow As Integer = activeRowIndex To Sv.RowCount - 1
                If Sv.Rows(Sv.ActiveRowIndex).Visible Then
                    Exit For
                End If
                If Sv.ActiveRowIndex = lastTrueRow Then
                    Sv.SetActiveCell(lastrow, Sv.ActiveColumnIndex)
                Else
                    If aRow = visibleRow Then
                        Sv.SetActiveCell(visibleRow, Sv.ActiveColumnIndex)
                    Else
                        Sv.SetActiveCell(activeRowIndex, Sv.ActiveColumnIndex)
                    End If

                End If
            Next
        End If

    End Sub

    '2016-02-17 java 처리
    '<summary>
    '기본설정 사용자 최초로그인  / 사용자 로그인 시 기본 권한설정 
    '</summary>
    Public Sub baseSave(ByVal buCode As String, Optional gubun As String = "")

        ' Rebuilds the defaults for buCode in authnew under auth_index '0'. The old set is deleted
        ' first, so an empty grid leaves no defaults stored.
        If WSREC.UseCommonForm = False Then Exit Sub

        If Sv.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then
            AuthNewRepository.DeleteData(buCode, gubun)
            Exit Sub
        End If

        AuthNewRepository.DeleteData(buCode, gubun)

        ' Slots 1 to 5 take columns 2 to 6 (전체, then the four rights) and go to auth_auth,
        ' auth_select, auth_insert, auth_delete and auth_print; slots 0 and 6 are not written.
        Dim ProAuth(6) As String
        With Sv
            For i As Integer = 0 To .RowCount - 1

                If .Rows(i).Visible = False Then Continue For
                Dim ProMyung As String = Trim(CellX(Sv, i, "서식명칭").Value)
                If Trim(ProMyung) = "" Then Continue For

                Dim ProCode As String = Trim(CellX(Sv, i, "서식코드").Value)
                Dim Seq As String = "0"
                modBojo.progAuthClear(ProAuth)

                ' Hidden rows are skipped above, as in UserSave.
                For jx As Integer = 2 To 6

                    If Me.Sv.Cells(i, jx).Value = True Then ProAuth(jx - 1) = "1"

                Next

                ' Rows with no right ticked are not stored. auth_proseq is always 0, auth_inuser
                ' is USERNAME, and auth_gubun is written as 'F' whatever gubun was passed.
                If modBojo.progAuthChecked(ProAuth) Then
                    Dim sQry As String

                    sQry = " REPLACE INTO authnew "
                    sQry &= " ( auth_index, auth_user, auth_procode, auth_promyung, auth_proseq, auth_auth, auth_select, auth_insert, auth_delete, auth_print, auth_inuser, "
                    sQry &= " auth_etc1, auth_etc2, auth_etc3, auth_gubun)  "
                    sQry &= " VALUES ( "
                    sQry &= " '0', '" & SqlText(buCode) & "', '" & SqlText(ProCode) & "', '" & SqlText(ProMyung) & "', " & Seq & ", '" & ProAuth(1) & "', '" & ProAuth(2) & "', '" & ProAuth(3) & "', "
                    sQry &= " '" & ProAuth(4) & "', '" & ProAuth(5) & "', '" & SqlText(USERNAME) & "', '', '', '','F') "

                    My_EXECUTE(myCon, sQry, WSREC.DBDir)

                End If

            Next

        End With

    End Sub
    '<summary>
    '기본설정시 디비에서 기본설정 값을가져와 초기화 
    '</summary>
    Public Sub BaseLoad(ByVal buCode As String, Optional gubun As String = "")


        ' Clears the grid, then shows the defaults stored for buCode and gubun, one row per record
        ' in auth_procode order; with none stored, the grid stays empty.
        With Sv

            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0

        End With


        Dim RowNum As Integer
        Dim auth(5) As String


        Dim sQry As String = String.Format(" SELECT * FROM authnew 
    WHERE auth_index = '0' 
    AND auth_user = '{0}' 
    And auth_gubun = '{1}'
    ORDER BY auth_procode ASC ", SqlText(buCode), SqlText(gubun))
        Dim rs As DataTable = My_SELECT(myCon, sQry, WSREC.DBDir)

        With Sv

            If rs.Rows.Count = 0 Then
                rs = Nothing
                Exit Sub
            End If

            For Each dr As DataRow In rs.Rows

                Dim ProMyung As String = Trim(dr("auth_promyung") & "")
                auth(1) = Trim(dr("auth_auth") & "")
                ' An auth_auth value of YES, in any letter case, counts as '1'.
                If UCase(auth(1)) = "YES" Then auth(1) = "1"
                auth(2) = Trim(dr("auth_select") & "")
                auth(3) = Trim(dr("auth_insert") & "")
                auth(4) = Trim(dr("auth_delete") & "")
                auth(5) = Trim(dr("auth_print") & "")

                ' The grid grows by one row per record, so the rows match the record order.
                .RowCount = RowNum + 1
                CellX(Sv, RowNum, "서식명칭").Value = ProMyung
                CellX(Sv, RowNum, "서식코드").Value = Trim(dr("auth_procode") & "")
                CellX(Sv, RowNum, "전체").Value = (auth(1) = "1")
                CellX(Sv, RowNum, "조회").Value = (auth(2) = "1")
                CellX(Sv, RowNum, "저장").Value = (auth(3) = "1")
                CellX(Sv, RowNum, "삭제").Value = (auth(4) = "1")
                CellX(Sv, RowNum, "인쇄").Value = (auth(5) = "1")

                RowNum += 1
            Next
        End With

        rs = Nothing
    End Sub


    ''' <summary>
    ''' Shows the 'F' rights stored in authnew for the given index and user. The uID parameter
    ''' shadows the property, so the query uses the argument and the property is left unchanged.
    ''' With no records, the grid is emptied and False is returned.
    ''' </summary>
    Public Function userProgramAuthRead(uIndex As String, uID As String) As Boolean

        Dim userAuth As modBojo.userAuthRecord

        '권한 설정  로드
        Dim sQry As String = String.Format(" SELECT * FROM authnew 
    WHERE auth_index = '{0}' 
    AND auth_user = '{1}' 
    AND auth_gubun = 'F'
    ORDER BY auth_procode ASC ", SqlText(uIndex), SqlText(uID))
        Dim rs As DataTable = My_SELECT(myCon, sQry, WSREC.DBDir)
        Dim i As Integer


        With Sv

            If rs.Rows.Count = 0 Then
                rs = Nothing
                .RowCount = 0
                Return False
            End If

            ' After this loop, i equals the old RowCount, so loaded rows are appended below the
            ' hidden ones: with 3 old rows, all three are hidden and the first record lands in row
            ' 3. The hidden rows then go through UserSave's revoke pass unless a visible row has
            ' the same code.
            For i = 0 To Sv.RowCount - 1
                '2020.12.22
                '로드후 저장시 이전자료 사라지므로 행을 지우지않고 invisible유지
                Sv.Rows(i).Visible = False

            Next

            For Each dr As DataRow In rs.Rows

                userAuth = modBojo.uaReadFromRs(dr)

                .RowCount += 1
                CellX(Sv, i, "서식명칭").Value = userAuth.ProMyung
                CellX(Sv, i, "서식코드").Value = userAuth.ProCode
                CellX(Sv, i, "전체").Value = (userAuth.Auth = "1")
                CellX(Sv, i, "조회").Value = (userAuth.Search = "1")
                CellX(Sv, i, "저장").Value = (userAuth.Insert = "1")
                CellX(Sv, i, "삭제").Value = (userAuth.Delete = "1")
                CellX(Sv, i, "인쇄").Value = (userAuth.Printed = "1")

                i = i + 1
            Next
        End With

        rs = Nothing
        Return True

    End Function

    '22.03.08
    ' self.uName() 를 받아서 string.trim()은 여기서 진행
    Private Function spreadToType(ByVal Row As Integer, ByVal seq As Integer) As modBojo.userAuthRecord

        ' Builds the authnew and log record for a grid row from the displayed name and code text
        ' and the five check boxes. Update is always '0', ProSeq comes from the caller, and
        ' newAuth joins the proAuth slots, of which 1 to 6 are filled here.
        spreadToType = New modBojo.userAuthRecord

        modBojo.uaRecordClear(spreadToType)

        With Sv

            spreadToType.ProMyung = Trim(CellX(Sv, Row, "서식명칭").Text)
            spreadToType.ProCode = Trim(CellX(Sv, Row, "서식코드").Text)
            spreadToType.Auth = "0"
            If CellX(Sv, Row, "전체").Value = True Then spreadToType.Auth = "1"

            spreadToType.Search = "0"
            If CellX(Sv, Row, "조회").Value = True Then spreadToType.Search = "1"

            spreadToType.Insert = "0"
            If CellX(Sv, Row, "저장").Value = True Then spreadToType.Insert = "1"

            spreadToType.Update = "0"

            spreadToType.Delete = "0"
            If CellX(Sv, Row, "삭제").Value = True Then spreadToType.Delete = "1"

            spreadToType.Printed = "0"
            If CellX(Sv, Row, "인쇄").Value = True Then spreadToType.Printed = "1"

        End With

        spreadToType.ProSeq = seq
        spreadToType.InUser = mUsrR.ID
        spreadToType.User = uID

        spreadToType.proAuth(1) = spreadToType.Auth
        spreadToType.proAuth(2) = spreadToType.Search
        spreadToType.proAuth(3) = spreadToType.Insert
        spreadToType.proAuth(4) = spreadToType.Update
        spreadToType.proAuth(5) = spreadToType.Delete
        spreadToType.proAuth(6) = spreadToType.Printed

        spreadToType.newAuth = Join(spreadToType.proAuth, "")

    End Function

End Class
