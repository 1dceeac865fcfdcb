' Keeps a per-user list of forms in the sprList spread sheet and keeps it in step with the
' emrusersform and authnew tables. The load methods clear the active sheet and fill its 서식명칭 and
' 서식코드 columns from query results. Users then edit the sheet through InsertRow, row moves and
' deletions. The save methods read the sheet back from top to bottom and write rows numbered by
' their position. uID picks the user for most queries, and mUsrR.ID is stored as the inserting
' user. Rows removed from the sheet are queued in _DelUser until usersSave logs them. SQL is built
' as text, with string arguments passed through SqlText.
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports FarPoint.Win.Spread

Public Class User서식
    ''' <summary>
    ''' Its ID is written as the inserting user (auth_inuser and the log's in-user column) by
    ''' usersSave, chartFormAdd, spreadToType and DeleteUserType.
    ''' </summary>
    Friend mUsrR As pelnodexVarSetup.clsVarSetup.userRecord

    ''' <summary>
    ''' Thin wrapper over _ID. Both are public, so either one changes the user that every query and
    ''' delete in this class targets.
    ''' </summary>
    Property uID As String
        Get
            Return _ID
        End Get
        Set(value As String)
            _ID = value
        End Set
    End Property

    Property uName As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property
    Public Property _ID As String
    Public Property _Name As String
    ''' <summary>
    ''' Holds one record per row removed with SelectedAllDelete. usersSave logs each as a "D" entry
    ''' and then clears the list. UserClear, and usersSave on an empty sheet, clear it without
    ''' logging.
    ''' </summary>
    Private Property _DelUser As New List(Of modBojo.userAuthRecord)
    ''' <summary>
    ''' Shorthand for sprList.ActiveSheet. Some methods use this and others use sprList.ActiveSheet
    ''' directly; both reach the same sheet.
    ''' </summary>
    Private ReadOnly Property Sv As SheetView
        Get
            Return sprList.ActiveSheet
        End Get
    End Property
    ''' <summary>
    ''' Escapes a value with MySqlHelper.EscapeString so it can sit inside a single-quoted SQL
    ''' literal. A Nothing value becomes an empty string, so callers never pass null into the SQL
    ''' text.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(value, ""))
    End Function
    ''' <summary>
    ''' Replaces the sheet's contents with the forms saved for userID, in euf_seq order. The display
    ''' name comes from a subquery on emr.mrform. Returns False when the user has no rows, which
    ''' leaves the sheet empty.
    ''' </summary>
    Public Function userFormsLoad(userID As String, Username As String) As Boolean
        Dim rs As DataTable = Nothing
        Dim sql As String = ""

        ' The sheet is emptied before the query, so it stays blank even when nothing is found.
        sprList.ActiveSheet.RowCount = 0

        sql = $"
SELECT euf_mrfcode, 
       (SELECT mrf_name FROM emr.mrform WHERE mrf_code = euf_mrfcode) mrfname 
FROM emrusersform 
WHERE euf_user = '{SqlText(userID)}' 
ORDER BY euf_seq ASC "

        rs = My_SELECT(myCon, sql, "emr")

        If rs.Rows.Count = 0 Then
            rs.Dispose()
            Return False
        End If

        ' Starts at -1 because it is incremented before each write, so the first record lands on
        ' row 0.
        Dim n As Integer = -1
        With sprList.ActiveSheet
            .RowCount = rs.Rows.Count

            ' List에 내용을 표시
            For Each r As DataRow In rs.Rows
                Dim mrf_code As String = Trim(r!euf_mrfcode & "")   '서식코드
                Dim mrf_name As String = Trim(r!mrfname & "")       '서식명칭

                n = n + 1
                .Cells(n, .Columns("서식명칭").Index).Value = Trim(mrf_name)
                .Cells(n, .Columns("서식코드").Index).Value = Trim(mrf_code)
            Next

            ' Puts the cursor on the first blank row after the data. For example, with three
            ' loaded forms the last data row is 2, so the active cell becomes row 3, column 0.
            .SetActiveCell(.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1, 0)
        End With

        rs.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' Returns each distinct user that has at least one row in emrusersform, trimmed. The list is
    ''' empty when the table has no rows.
    ''' </summary>
    Public Function ListID_EMRUserForms() As List(Of String)
        Dim strSQL As String
        Dim rs As DataTable
        Dim rtnVal As New List(Of String)

        strSQL = " SELECT euf_user FROM emrusersform "
        strSQL &= " GROUP BY euf_user "

        rs = My_SELECT(myCon, strSQL, "emr")

        If rs.Rows.Count > 0 Then
            For Each r As DataRow In rs.Rows
                rtnVal.Add(Trim(r!euf_user & ""))
            Next
        End If

        rs = Nothing

        Return rtnVal
    End Function
    ''' <summary>
    ''' True when emrusersform has any row for id. When Form is given, that row must also have
    ''' euf_mrfname equal to Form. An empty Form skips the name filter.
    ''' </summary>
    Function CFAuthExistChk(id As String, Optional Form As String = "") As Boolean
        Dim sql As String = String.Format(" SELECT * FROM emrusersform WHERE euf_user = '{0}' ", SqlText(id))
        If Form <> "" Then
            sql &= String.Format(" And euf_mrfname = '{0}' ", SqlText(Form))
        End If
        Dim rs As DataTable = My_SELECT(myCon, sql, "emr")
        If rs.Rows.Count <> 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Empties the sheet and drops the pending-delete queue, so removed rows cleared here are never
    ''' logged.
    ''' </summary>
    Public Sub UserClear()
        With Sv
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0
            _DelUser.Clear()
        End With
    End Sub
    ''' <summary>
    ''' The clicked row only supplies the name argument. The forms loaded are always those of the
    ''' current uID.
    ''' </summary>
    Public Sub sprUserListCellDoubleClick(spr As FpSpread, e As CellClickEventArgs)
        Dim username As String = CellX(spr.ActiveSheet, e.Row, "사용자이름").Value
        If Trim(Me.uID) = "" Then Exit Sub

        userFormsLoad(Me.uID, username)
    End Sub

    ''' <summary>
    ''' Removes every emrusersform row whose trimmed user equals uID. It then takes the records
    ''' returned by GetauthNewDelete for gubun "E" and, for each one, deletes the matching authnew
    ''' row and writes a "D" log entry.
    ''' </summary>
    Public Sub Delete()
        Dim sql As String =
        $"
        DELETE FROM emrusersform 
        WHERE TRIM(euf_user) = '{SqlText(Me.uID)}'"
        My_EXECUTE(myCon, sql, "emr")
        Dim userAuth As List(Of userAuthRecord) = AuthNewRepository.GetauthNewDelete(Me.uID, "E")
        For Each userauth1 As userAuthRecord In userAuth
            sql = $"DELETE FROM authnew 
      WHERE auth_user = '{SqlText(Me.uID)}'
      AND auth_procode = '{SqlText(userauth1.ProCode)}'
      AND auth_gubun = 'E'"
            My_EXECUTE(myCon, sql, WSREC.DBDir)
            authLogTableInsert(userauth1, "D", "", "E")
        Next
    End Sub

    ''' <summary>
    ''' Applies the same removal as Delete to each ID in listID. It does nothing at all while the
    ''' sheet has no rows, whatever listID holds.
    ''' </summary>
    Public Sub DeleteBatchAuth(listID As List(Of String))
        If Sv.RowCount <= 0 Then Return

        For i As Integer = 0 To listID.Count - 1

            Dim sql As String =
            $"
        DELETE FROM emrusersform 
        WHERE TRIM(euf_user) = '{SqlText(listID(i))}'"
            My_EXECUTE(myCon, sql, "emr")
            Dim userAuth As List(Of userAuthRecord) = AuthNewRepository.GetauthNewDelete(listID(i), "E")
            For Each userauth1 As userAuthRecord In userAuth
                sql = $"DELETE FROM authnew 
      WHERE auth_user = '{SqlText(listID(i))}'
      AND auth_procode = '{SqlText(userauth1.ProCode)}'
      AND auth_gubun = 'E'"
                My_EXECUTE(myCon, sql, WSREC.DBDir)
                authLogTableInsert(userauth1, "D", "", "E")
            Next
        Next

    End Sub
    ''' <summary>
    ''' Returns "U" when authNew already holds an index-1 row for this user and form code, otherwise
    ''' "A". usersSave writes that letter into the log row as the action type. The query uses bound
    ''' parameters on the "cs2002" connection name, not text substitution.
    ''' </summary>
    Private Function MrfExist(mrfCode As String) As String
        Dim sql As String = "
SELECT 1 FROM authNew 
WHERE auth_index = '1' 
AND auth_user =  @uID 
AND auth_procode = @mrfCode "

        If (DpQueryFirst(Of Boolean)(myCon, sql, New With {.uID = Me.uID, .mrfCode = mrfCode}, "cs2002")) Then
            Return "U"
        Else
            Return "A"

        End If
    End Function
    ''' <summary>
    ''' Rewrites the user's whole form list from the sheet. It deletes all of the user's
    ''' emrusersform rows, then inserts one row for each sheet row that has a code, with euf_seq
    ''' following sheet order. It also passes matching authnew and authlog rows to the repositories
    ''' and finally logs the rows queued in _DelUser.
    ''' </summary>
    Public Sub usersSave()
        ' A Setup153 value of "N" turns saving off entirely.
        If WSREC.Setup153 = "N" Then Exit Sub
        ' An empty sheet means the user has no forms left. The user's rows are deleted and the
        ' queue is dropped, and this happens before the uID and member checks run.
        If sprList.ActiveSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then
            Delete()
            _DelUser.Clear()
            Exit Sub
        End If
        If Trim(Me.uID) = "" Then Exit Sub
        ' Only users present in the member table are saved. Otherwise nothing is written and
        ' _DelUser keeps its entries.
        If UserExist(Me.uID) = False Then
            Exit Sub
        End If

        Dim authNewBulk As New List(Of String)
        Dim bulkInsert As New List(Of String)
        Dim authLogBulk As New List(Of String)

        ' Counts only rows that have a code. For example, sheet rows with codes A, blank and B get
        ' euf_seq 1 and 2, and the blank row is skipped without leaving a gap.
        Dim formSeq As Integer = 0

        With sprList.ActiveSheet
            For r As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                '서식코드
                Dim mrfName As String = Trim(CellX(sprList.ActiveSheet, r, .Columns("서식명칭").Index).Value)

                Dim mrf_code As String = Trim(CellX(sprList.ActiveSheet, r, .Columns("서식코드").Index).Value)
                ' The action type is looked up before the blank-code check, so rows without a code
                ' are looked up too but never used.
                Dim euftype As String = MrfExist(mrf_code)

                ' The three lists are built in step, so the Nth entry of each describes the same
                ' form with the same formSeq.
                If mrf_code <> "" Then
                    formSeq += 1
                    'emrusersform insert 문.
                    bulkInsert.Add(String.Format("(
'{0}', {1}, '{2}', '{3}', '',
'', '', '', '' 
) ", SqlText(Me.uID), formSeq, SqlText(mrf_code), SqlText(mrfName)
                    ))

                    'authnew bulk
                    authNewBulk.Add(String.Format("('1', '{0}', '{1}', '{2}', 'E', {3},
'1', '0', '0', '0', '0', '0',
'{4}', '', '', ''
) ", SqlText(Me.uID), SqlText(mrf_code), SqlText(mrfName), formSeq, SqlText(Me.mUsrR.ID)))

                    'authlog bulk
                    authLogBulk.Add(String.Format("(DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '{0}', '{1}', '{2}', 'E', '{3}', '{4}', '1', '0', '0', '0', '0', 
				'0', '{5}',  '', '', ''
)", SqlText(Me.uID), SqlText(mrf_code), SqlText(mrfName), formSeq, euftype, SqlText(Me.mUsrR.ID)))
                End If

            Next
        End With
        ' The DELETE and the multi-row REPLACE go out as one statement text. Rows the user no
        ' longer has are therefore removed before the current list is written.
        Dim sql As String = String.Format("
DELETE FROM emrusersform 
WHERE TRIM(euf_user) = '{0}'; 

REPLACE INTO emrusersform(
  euf_user, euf_seq, euf_mrfcode, euf_mrfname, euf_etc1, 
  euf_etc2, euf_etc3, euf_etc4, euf_etc5 
) VALUES ", SqlText(Me.uID)) & Join(bulkInsert.ToArray, ", ")

        My_EXECUTE(myCon, sql, "emr")
        ' These calls run after emrusersform is rewritten and receive the value lists built above.
        AuthNewRepository.authNewTableInsertE(authNewBulk, Me.uID)
        AuthLogRepository.authLogTableInsertE(authLogBulk)

        ' Rows removed from the sheet are logged only here, on save, using the records captured
        ' when they were removed.
        For Each d In _DelUser
            modBojo.authLogTableInsert(d, "D", "", "E")
        Next
        _DelUser.Clear()

    End Sub

    ''' <summary>
    ''' Builds a record for code and myung with every permission flag set to "0" and the current uID
    ''' and mUsrR.ID filled in.
    ''' </summary>
    Private Function DeleteUserType(code As String, myung As String, seq As Integer) As modBojo.userAuthRecord
        Dim tProg As New modBojo.userAuthRecord
        Call modBojo.uaRecordClear(tProg)
        tProg.User = Me.uID
        tProg.ProMyung = myung
        tProg.ProCode = code

        tProg.ProSeq = seq
        tProg.InUser = Me.mUsrR.ID

        tProg.Auth = "0"
        tProg.Search = "0"
        tProg.Insert = "0"
        tProg.Update = "0"
        tProg.Delete = "0"
        tProg.Printed = "0"


        ' proAuth slots 1 to 6 hold auth, search, insert, update, delete and print in that order.
        ' newAuth joins the array with no separator, so it reads the flags in the same order.
        tProg.proAuth(1) = tProg.Auth
        tProg.proAuth(2) = tProg.Search
        tProg.proAuth(3) = tProg.Insert
        tProg.proAuth(4) = tProg.Update
        tProg.proAuth(5) = tProg.Delete
        tProg.proAuth(6) = tProg.Printed

        tProg.newAuth = Join(tProg.proAuth, "")
        Return tProg
    End Function


    ''' <summary>
    ''' Turns a sheet row into a permission record for uID. It takes the name and code from the row
    ''' by column name, sets auth to "1" and the other five flags to "0", and uses index "1".
    ''' </summary>
    Private Function spreadToType(Row As Integer, uID As String) As modBojo.userAuthRecord
        Dim tempProgInfo As New modBojo.userAuthRecord
        modBojo.uaRecordClear(tempProgInfo)
        With Sv
            tempProgInfo.ProMyung = Trim(CellX(Sv, Row, "서식명칭").Text)
            tempProgInfo.ProCode = Trim(CellX(Sv, Row, "서식코드").Text)

            tempProgInfo.Auth = "1"
            tempProgInfo.Search = "0"
            tempProgInfo.Insert = "0"
            tempProgInfo.Update = "0"
            tempProgInfo.Delete = "0"
            tempProgInfo.Printed = "0"
        End With

        tempProgInfo.InUser = mUsrR.ID
        tempProgInfo.User = uID
        tempProgInfo.Index = "1"

        tempProgInfo.proAuth(1) = tempProgInfo.Auth
        tempProgInfo.proAuth(2) = tempProgInfo.Search
        tempProgInfo.proAuth(3) = tempProgInfo.Insert
        tempProgInfo.proAuth(4) = tempProgInfo.Update
        tempProgInfo.proAuth(5) = tempProgInfo.Delete
        tempProgInfo.proAuth(6) = tempProgInfo.Printed
        ' With flags 1,0,0,0,0,0 in slots 1 to 6, newAuth spells "100000" after whatever slot 0
        ' holds.
        tempProgInfo.newAuth = Join(tempProgInfo.proAuth, "")

        Return tempProgInfo
    End Function
    ''' <summary>
    ''' Adds the sheet's forms that the user does not have yet, leaving existing emrusersform rows
    ''' untouched. Each new form gets an emrusersform row and an authnew row, and may get a
    ''' permission write and a log entry.
    ''' </summary>
    Public Sub chartFormAdd()
        If WSREC.Setup153 = "N" Then Exit Sub
        ' Like usersSave, this does nothing when Setup153 is "N" or the sheet has no rows.
        If Sv.RowCount <= 0 Then Exit Sub

        Dim seq As Integer = 0
        Dim sql As String = ""

        ' New rows continue after the highest saved euf_seq. For example, with a saved maximum of
        ' 4, two new codes get 5 and 6.
        seq = maxSeqSeek(Me.uID)

        With sprList.ActiveSheet
            For row As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)

                ' Reads columns by position, so the name must be in column 0 and the code in
                ' column 1. Other methods find these columns by name.
                Dim mrfName As String = Trim(.GetText(row, 0))
                Dim mrf_code As String = Trim(.GetText(row, 1))
                Dim euftype As String = MrfExist(mrf_code)
                If Trim(mrf_code) = "" Then Continue For

                ' Forms the user already has are skipped, so running this twice does not add
                ' duplicates.
                If userFormExist(Me.uID, mrf_code) = False Then
                    seq += 1

                    'emrusersform insert 문.
                    sql = String.Format(" REPLACE INTO emrusersform 
        (euf_user, euf_seq, euf_mrfcode, euf_mrfname, euf_etc1, euf_etc2, euf_etc3, euf_etc4, euf_etc5)
         VALUES ( 
        '{0}', '{1}', '{2}', '{3}', '', '', '', '', '' ) ", SqlText(Me.uID), seq, SqlText(mrf_code), SqlText(mrfName))
                    My_EXECUTE(myCon, sql, "emr")

                    'authnew insert 문.
                    sql = String.Format(" REPLACE INTO authnew 
    (auth_index, auth_user, auth_procode, auth_promyung, auth_proseq,
auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print,
auth_inuser, auth_etc1, auth_etc2, auth_etc3, auth_gubun
) VALUES (
'1', '{0}', '{1}', '{2}', {3},
'1', '0', '0', '0', '0', '0',
'{4}', '', '', '', 'E'
)", SqlText(Me.uID), SqlText(mrf_code), SqlText(mrfName), seq, SqlText(Me.mUsrR.ID))
                    My_EXECUTE(myCon, sql, WSREC.DBDir)

                    ' The record built from the sheet row always has auth "1". The old permission
                    ' string is fetched through userAuthExist.
                    Dim uar As userAuthRecord = Me.spreadToType(row, Me.uID)
                    Dim newUserAuth As Boolean = userAuthExist(Me.uID, uar.ProCode, uar.oldAuth)
                    If progAuthChecked(uar.proAuth) OrElse newUserAuth Then
                        modBojo.authTableInsert(uar, "E")

                        ' Matching old and new permission strings are logged as "A", and differing
                        ' ones as "U".
                        If Trim(uar.oldAuth) = Trim(uar.newAuth) Then
                            modBojo.authLogTableInsert(uar, "A", , "E")
                        Else
                            modBojo.authLogTableInsert(uar, "U", , "E")
                        End If
                    End If

                End If

            Next
        End With

    End Sub

    'Program List에서 Max seq값
    Private Function maxSeqSeek(userID As String) As Integer
        ' Returns the user's highest euf_seq. IFNULL turns "no rows" into 0, and a failed query
        ' also ends in 0 because rs stays Nothing.
        Dim rs As DataTable = Nothing
        Dim sql As String = ""
        Try
            sql = String.Format(" SELECT IFNULL(MAX(euf_seq), 0) AS maxseq FROM emrusersform 
      WHERE euf_user = '{0}'", SqlText(userID))

            rs = My_SELECT(myCon, sql, "emr")
        Catch ex As Exception
            ErrLog2(sql, True)
        End Try
        If rs Is Nothing OrElse rs.Rows.Count = 0 Then Return 0
        maxSeqSeek = rs.Rows(0)!maxseq
        rs = Nothing
    End Function

    ''' <summary>
    ''' True when the user already has a row with this form code. A query failure is logged and
    ''' returns False, so chartFormAdd would treat the form as new.
    ''' </summary>
    Private Function userFormExist(userID As String, mrfCode As String) As Boolean
        Dim rs As DataTable
        Dim strSQL As String = ""

        Try
            strSQL = " SELECT 1 FROM emrusersform "
            strSQL &= " WHERE euf_user = '" & SqlText(userID) & "' "
            strSQL &= " AND euf_mrfcode = '" & SqlText(mrfCode) & "' "

            rs = My_SELECT(myCon, strSQL, "emr")

            If rs.Rows.Count = 0 Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ErrLog2(ex.Message, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Removes form permissions after a Yes in a confirmation box. With Batch set, every coded
    ''' sheet row is removed for each user in ListID. Otherwise all of uID's forms are removed
    ''' through Delete. Returns True only when something was deleted.
    ''' </summary>
    Public Function UserDelete(Optional Batch As Boolean = False, Optional ListID As List(Of String) = Nothing) As Boolean
        Dim sql As String
        ' Both modes refuse to run on an empty sheet.
        If Sv.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then
            Msg("추가된 서식이 없습니다..!", MessageBoxButtons.OK, 1, "")
            Return False
        End If
        If Batch Then

            Dim listMrfcode As New List(Of String)
            Dim listMrfcodeName As New List(Of String)
            ' In batch mode ListID must be supplied, because its Count is read directly.
            If ListID.Count = 0 Then
                Msg("사용자가 등록되지 않았습니다.", MessageBoxButtons.OK, 1, "")
                Return False

            End If

            With sprList.ActiveSheet


                For Row As Integer = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)

                    Dim mrfCode As String = Trim(.Cells(Row, .Columns("서식코드").Index).Value)
                    If mrfCode = "" Then Continue For
                    ' Each name is indented and wrapped in backticks so the confirmation text
                    ' shows one form per line.
                    Dim mrfCodeName As String = "   `" + Trim(.Cells(Row, .Columns("서식명칭").Index).Value) + "`"
                    listMrfcode.Add(mrfCode)
                    listMrfcodeName.Add(mrfCodeName)

                Next
            End With

            If listMrfcode.Count = 0 Then
                Msg("서식이 등록되지 않았습니다.", MessageBoxButtons.OK, 1, "")
                Return False

            End If

            Dim redPrg = Msg("선택된 서식들의 권한을 삭제하겠습니까?" + vbCrLf + vbCrLf + "삭제할 서식리스트: " + vbCrLf + Join(listMrfcodeName.ToArray, vbCrLf), MessageBoxButtons.YesNo, 1, "")
            If redPrg = DialogResult.Yes Then
                sql = " DELETE FROM emrusersform "
                ' Removes every pairing of the listed users and the listed codes in a single
                ' statement, using IN lists built from escaped values.
                sql &= " WHERE euf_user IN ('" & Join(ListID.ConvertAll(AddressOf SqlText).ToArray, "', '") & "') "
                sql &= " AND euf_mrfcode IN ('" & Join(listMrfcode.ConvertAll(AddressOf SqlText).ToArray, "', '") & "') "
                My_EXECUTE(myCon, sql, "emr")

                ' For each user, the matching authnew records are fetched and logged as "D" before
                ' the authnew DELETE below runs.
                For users As Integer = 0 To ListID.Count - 1
                    Dim auth As List(Of userAuthRecord) = AuthNewRepository.GetauthNewBatchDelete(ListID(users), listMrfcode, "E")
                    For Each a As userAuthRecord In auth
                        authLogTableInsert(a, "D", , "E")
                    Next
                Next

                sql = " DELETE FROM authnew "
                sql &= " WHERE auth_user IN ('" & Join(ListID.ConvertAll(AddressOf SqlText).ToArray, "', '") & "') "
                sql &= " AND auth_procode IN ('" & Join(listMrfcode.ConvertAll(AddressOf SqlText).ToArray, "', '") & "') "

                My_EXECUTE(myCon, sql, WSREC.DBDir)
                Return True

            Else
                Return False
            End If

        Else
            If Trim(Me.uID) = "" Then
                Msg("사용자를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
                Return False
            End If

            ' The prompt shows the user's ID and, in brackets, the name.
            Dim ret = Msg($"{Me.uID}({Me.uName})의 서식을 삭제하시겠습니까?", MessageBoxButtons.YesNo, 2, "")
            If ret <> DialogResult.Yes Then Return False
            Call Delete()
            Return True
        End If

    End Function

    ''' <summary>
    ''' True when the member table has a row with this user_id. A query failure is logged and
    ''' returns False.
    ''' </summary>
    Public Function UserExist(tUser As String) As Boolean
        Dim rs As DataTable = Nothing
        Dim sql As String = ""

        Try


            sql = " SELECT user_id FROM member "
            sql = sql & " WHERE user_id = '" & SqlText(tUser) & "' "

            rs = My_SELECT(myCon, sql, WSREC.DBDir)
        Catch ex As Exception
            ErrLog2(sql, True)
        End Try
        If rs Is Nothing OrElse rs.Rows.Count = 0 Then Return False
        Return True
    End Function


    ''' <summary>
    ''' Adds the form to the sheet unless a visible row already carries the same code. The duplicate
    ''' check applies only while column 1 is visible.
    ''' </summary>
    Public Sub InsertRow(Form As String, FormName As String)

        Dim seq As Integer

        seq = Sv.ActiveRowIndex
        For i As Integer = 0 To Sv.RowCount - 1
            If Sv.GetRowVisible(i) = True AndAlso
                Sv.GetColumnVisible(1) = True AndAlso
                CellX(Sv, i, "서식코드").Value = Form Then
                Exit Sub
            End If
        Next

        ' With no active row, the form goes to row 0 after one row is appended.
        If seq < 0 Then
            seq = 0
            Sv.RowCount += 1
        End If

        ' A target row that already holds a code is kept. A new row is inserted just below it
        ' instead, so with row 2 active and filled, the form lands in a new row 3.
        If String.IsNullOrWhiteSpace(CellX(Sv, seq, "서식코드").Value) = False Then
            seq = seq + 1
            Sv.AddRows(seq, 1)
        End If
        CellX(Sv, seq, "서식명칭").Value = FormName
        CellX(Sv, seq, "서식코드").Value = Form

        ' The active cell follows the newly written row, so the next insert goes below it.
        Sv.SetActiveCell(seq, 0)

    End Sub

    ''' <summary>
    ''' The Delete key removes the selected rows. This has no effect on an empty sheet.
    ''' </summary>
    Public Sub DList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If Sv.RowCount = 0 Then
            Exit Sub
        End If

        Dim seq As Integer = Sv.ActiveRowIndex

        Select Case e.KeyCode


            Case Keys.Delete
                SelectedAllDelete()



        End Select

    End Sub
    Friend Sub 삭제ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 삭제ToolStripMenuItem.Click
        SelectedAllDelete()
    End Sub
    ''' <summary>
    ''' Each row is converted to a record before it is removed, so its name and code can still be
    ''' read. The record is queued in _DelUser for logging by usersSave.
    ''' </summary>
    Private Sub SelectedAllDelete()
        Dim listSelectedRows As List(Of Integer) = GetSelectedRows()
        For Each row As Integer In listSelectedRows
            Dim typeUser As modBojo.userAuthRecord = Me.spreadToType(row, Me.uID)
            _DelUser.Add(typeUser)
            ' Rows arrive highest index first, so removing one never shifts the index of a row
            ' still waiting to be removed.
            Sv.RemoveRows(row, 1)
        Next

    End Sub
    ''' <summary>
    ''' Lists rows selected in the active column, from the bottom row upward. A row selected only in
    ''' other columns is not included.
    ''' </summary>
    Private Function GetSelectedRows() As List(Of Integer)
        Dim res As New List(Of Integer)
        For i As Integer = Sv.RowCount - 1 To 0 Step -1
            If (Sv.IsSelected(i, Sv.ActiveColumnIndex)) Then
                res.Add(i)

            End If
        Next
        Return res
    End Function

    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        ' A right-click on a data cell, not a column header, opens the context menu at the mouse
        ' position.
        If e.Button = MouseButtons.Right And e.ColumnHeader = False Then
            ListconText.Show(MousePosition)
        End If

    End Sub
    Sub 위로이동ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 위로이동ToolStripMenuItem.Click
        SpreadRow_UPandDown(Sv, True)
    End Sub
    Sub 아래로이동ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 아래로이동ToolStripMenuItem.Click
        SpreadRow_UPandDown(Sv, False)
    End Sub
    ''' <summary>
    ''' Swaps the active row with its neighbour by inserting a blank row, copying the active row
    ''' into it and removing the old copy. For example, moving row 3 up inserts a blank at 2, copies
    ''' the old row 3 (now at 4) into 2 and removes 4. Either way, the active cell stays at the
    ''' original index, which now holds the neighbour.
    ''' </summary>
    Sub SpreadRow_KeyUPandDown(Sv As SheetView, UP As Boolean)
        With Sv
            If .RowCount = 0 Then Exit Sub

            Dim seq As Integer = Sv.ActiveRowIndex

            ' The top row cannot move up. In the branch below, the bottom row cannot move down.
            If UP Then
                If seq = 0 Then Exit Sub
                Dim lb = seq - 1
                .AddRows(lb, 1)
                .CopyRange(seq + 1, 0, lb, 0, 1, .ColumnCount, False)
                .RemoveRows(seq + 1, 1)
                .SetActiveCell(lb + 1, .ActiveColumnIndex)

            Else
                If seq = .RowCount - 1 Then Exit Sub
                Dim lb = seq
                .AddRows(lb, 1)
                .CopyRange(seq + 2, 0, lb, 0, 1, .ColumnCount, False)
                .RemoveRows(seq + 2, 1)
                .SetActiveCell(lb, .ActiveColumnIndex)

            End If
        End With
    End Sub

    Private Sub sprList_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles sprList.DialogKey
        If Sv.RowCount = 0 Then
            Exit Sub
        End If
        Dim seq As Integer = Sv.ActiveRowIndex
        ' Ctrl+Up and Ctrl+Down move the active row. The Delete check below runs independently of
        ' Ctrl.
        If e.Control Then
            If e.KeyCode = Keys.Up Then
                SpreadRow_KeyUPandDown(Sv, True)

            ElseIf e.KeyCode = Keys.Down Then
                SpreadRow_KeyUPandDown(Sv, False)

            End If
        End If

        Select Case e.KeyCode
            Case Keys.Delete
                SelectedAllDelete()
        End Select
    End Sub

    '프로그램 권한을 authnew 테이블에 insert 또는 update
    Sub baseSave(buCode As String, Optional gubun As String = "")

        ' Rewrites the authnew rows stored under buCode with index "0". When the sheet is empty,
        ' only the existing rows are deleted.
        If WSREC.Setup153 = "N" Then Exit Sub

        With Sv
            If .GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then

                AuthNewRepository.DeleteData(buCode, gubun)
                Exit Sub
            End If
        End With

        Dim sql As String

        ' Slots 1 to 6 are used. Each one is set to "1" for every row, so every saved form gets
        ' all six permissions.
        Dim progAuth(6) As String

        '해당 부서코드로 저장된 내역을 삭제...
        AuthNewRepository.DeleteData(buCode, gubun)


        With Sv
            Dim seq As Integer = 0

            ' seq counts only rows that have a name, so the saved auth_proseq runs 1, 2, 3 with no
            ' gaps for blank rows.
            For intRow As Integer = 0 To Sv.RowCount - 1

                Dim programName As String = Trim(CellX(Sv, intRow, "서식명칭").Value)
                If Trim(programName) = "" Then Continue For

                Dim programCode As String = Trim(CellX(Sv, intRow, "서식코드").Value)


                seq = seq + 1

                progAuthClear(progAuth)

                For i As Integer = 1 To 6
                    progAuth(i) = "1"
                Next

                If progAuthChecked(progAuth) Then
                    ' REPLACE is used, so a row with the same key as an existing one overwrites it
                    ' instead of failing.
                    sql = " REPLACE INTO authnew "
                    sql = sql & " ( auth_index, auth_user, auth_procode, auth_promyung, auth_proseq, auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print, auth_inuser, "
                    sql = sql & " auth_etc1, auth_etc2, auth_etc3, auth_gubun)  "
                    sql = sql & " VALUES ( "
                    sql = sql & " '0', '" & SqlText(buCode) & "', '" & SqlText(programCode) & "', '" & SqlText(programName) & "', " & seq & ", '" & progAuth(1) & "', '" & progAuth(2) & "', '" & progAuth(3) & "', "
                    sql = sql & " '" & progAuth(4) & "', '" & progAuth(5) & "', '" & progAuth(6) & "', '" & SqlText(USERNAME) & "', '', '', '','E') "

                    My_EXECUTE(myCon, sql, WSREC.DBDir)
                End If
            Next
        End With
    End Sub

    '프로그램 권한을 읽어들여서 화면에 set
    Sub BaseLoad(buCode As String, Optional gubun As String = "")
        ' Clears the sheet and fills it from authnew rows for buCode and gubun, ordered by
        ' auth_proSeq. The six permission columns are read into progAuth, with "YES" mapped to
        ' "1", but only the name and code are put on the sheet.
        Dim rs As DataTable
        Dim seq As Integer
        Dim progAuth(6) As String

        With Sv
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0
        End With

        Dim sql As String = String.Format("SELECT *
       From authnew
       Where auth_user = '{0}' 
       And auth_gubun = '{1}'
       ORDER BY auth_proSeq", SqlText(buCode), SqlText(gubun))

        rs = My_SELECT(myCon, sql, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
        Else
            With Sv
                For Each r As DataRow In rs.Rows
                    Dim programName As String = Trim(r!auth_promyung & "")

                    progAuth(1) = Trim(r!auth_auth & "")
                    If UCase(progAuth(1)) = "YES" Then progAuth(1) = "1"
                    progAuth(2) = Trim(r!auth_select & "")
                    progAuth(3) = Trim(r!auth_insert & "")
                    progAuth(4) = Trim(r!auth_update & "")
                    progAuth(5) = Trim(r!auth_delete & "")
                    progAuth(6) = Trim(r!auth_print & "")

                    ' The sheet grows by one row per record, so RowCount always equals the number
                    ' of records placed so far.
                    .RowCount = seq + 1
                    CellX(sprList.ActiveSheet, seq, "서식명칭").Value = programName
                    CellX(sprList.ActiveSheet, seq, "서식코드").Value = Trim(r!auth_procode & "")

                    seq = seq + 1

                    ' After each record the cursor moves to the first blank row, so it ends below
                    ' the loaded list.
                    .SetActiveCell(.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1, 0)
                Next
            End With
            rs = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Shows the authnew rows of gubun "E" for uIndex and uID, in auth_proSeq order. It returns
    ''' False and leaves the sheet empty when there are none.
    ''' </summary>
    Public Function userProgramAuthRead(uIndex As String, uID As String) As Boolean
        Dim rs As DataTable
        Dim seq As Integer

        Dim sql As String = String.Format(" SELECT * FROM authnew 
    WHERE auth_index = '{0}' 
    AND auth_user = '{1}' 
    AND auth_gubun = 'E'
    ORDER BY auth_proSeq", SqlText(uIndex), SqlText(uID))

        rs = My_SELECT(myCon, sql, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Sv.RowCount = 0
            Return False
        Else
            Sv.RowCount = 0
            With Sv
                For Each r As DataRow In rs.Rows
                    Dim ua As userAuthRecord = uaReadFromRs(r)

                    ' seq starts at 0 and is the index of the row just added, so the name and code
                    ' land on the new last row.
                    Sv.RowCount += 1
                    CellX(Sv, seq, "서식명칭").Value = ua.ProMyung
                    CellX(Sv, seq, "서식코드").Value = ua.ProCode


                    seq += 1
                Next
            End With
            rs = Nothing
            Return True
        End If
    End Function

End Class
