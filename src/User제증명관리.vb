' Edits which certificate forms a user may use, and with which flags, through the sprList grid.
' Each grid row holds a form name, a form code and five checkbox columns. Load methods fill the
' grid from ceruserauth (only rows whose cua_dc is not '1') or from authnew. Save methods write
' the grid back into ceruserauth, pass each row to modBojo.authTableInsert and log it with
' modBojo.authLogTableInsert. Deleting a grid row normally only hides it, and UsersSave depends on
' that because it soft-deletes the hidden rows. uID is the user being edited, mUsrR.ID is the user
' doing the edit, and every grid access goes through Sv.
Option Strict Off
Option Explicit On

Imports elveNix.modBojo
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports DevComponents.DotNetBar
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports pelnodexModComSpread.modComSpread
Imports System.Drawing.Color
Imports pelnodexModels
Imports System.Windows.Forms
Imports elveNix.DBMgr
Imports pelnodexModels.DBMgr.DbRepository

Public Class User제증명관리
    ''' <summary>
    ''' Raised from tabList_SelectedTabChanged with no arguments, so a listener must read the state
    ''' it needs from this control itself.
    ''' </summary>
    Public Event SelectedTabBooleanValue()

    Private FormLoadChk As Boolean = False
    ''' <summary>
    ''' The acting user. Its ID is stamped into cua_inuser, cua_upuser, cua_dcuser and auth_inuser,
    ''' and AdminCheck looks it up in member.
    ''' </summary>
    Friend mUsrR As pelnodexVarSetup.clsVarSetup.userRecord
    Public Property _ID As String
    Public Property _Name As String

    ''' <summary>
    ''' The active sheet of sprList. If another sheet becomes active, every load, save and delete
    ''' method here works on that sheet instead.
    ''' </summary>
    Private ReadOnly Property Sv As SheetView
        Get
            Return (sprList.ActiveSheet)
        End Get
    End Property
    ''' <summary>
    ''' The user whose permissions are being edited. Every ceruserauth query and authnew deletion
    ''' keyed on a single user reads this value, so it must be set before loading or saving.
    ''' </summary>
    Public Property uID As String
        Get
            Return (_ID)
        End Get
        Set(ByVal value As String)
            _ID = value
        End Set
    End Property

    Public Property uName As String
        Get
            Return (_Name)
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    ''' <summary>
    ''' When True, the Delete key and the context menu remove rows outright. When False (the
    ''' default), rows are only hidden, which lets UsersSave find forms that were taken away and
    ''' soft-delete them.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)>
    Public Property ReMove As Boolean
    ''' <summary>
    ''' Reloads the grid for the current uID and passes the clicked row's 사용자이름 cell as the name.
    ''' Nothing happens while uID is blank.
    ''' </summary>
    Public Sub sprUserListCellDoubleClick(ByVal spr As FpSpread, ByVal e As CellClickEventArgs)
        Dim MyName As String = CellX(spr.ActiveSheet, e.Row, "사용자이름").Value
        If Trim(uID) <> "" Then UserFormsLoad(uID, MyName)
    End Sub

    ''' <summary>
    ''' Returns the highest cua_seq among the user's rows that are not soft-deleted. IFNULL turns
    ''' the MAX of an empty set into 0, so a user with no rows gets 0, and one with sequences 1, 2
    ''' and 5 gets 5.
    ''' </summary>
    Friend Function MaxSeqSeek(ByVal UsId As String) As Integer
        Dim mySeq As Integer
        Dim rs As DataTable = Nothing
        Dim sql As String = $" SELECT IFNULL(MAX(cua_seq), 0) AS MAXSEQ FROM ceruserauth 
    WHERE cua_id = '{SqlText(UsId)}' 
    And cua_dc <> '1' "
        rs = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)
        If rs.Rows.Count = 0 Then
            mySeq = 0
        Else
            ' Prefixing "" turns the database value into a string, which Option Strict Off then
            ' converts implicitly to Integer.
            mySeq = "" & rs.Rows(0)("MAXSEQ")
        End If
        rs = Nothing
        Return mySeq
    End Function
    ''' <summary>
    ''' Writes visible rows into ceruserauth in the same way as UsersSave, with two differences: new
    ''' rows continue from MaxSeqSeek, and hidden rows are skipped rather than soft-deleted. An
    ''' empty grid does nothing.
    ''' </summary>
    Public Sub ChartFormAdd()
        Dim uSql As String = ""
        If Sv.RowCount > 0 Then
            Dim mySeq As Integer = MaxSeqSeek(uID)
            With sprList.ActiveSheet
                For i As Integer = 0 To Sv.RowCount - 1
                    ' Hidden rows stand for forms removed in the grid. This method leaves them
                    ' untouched in the database.
                    If .Rows(i).Visible = False Then GoTo NextPhase
                    Dim myName As String = Trim(.GetText(i, .Columns("서식명칭").Index))
                    Dim FormCode As String = Trim(.GetText(i, .Columns("서식코드").Index))

                    If Trim(FormCode) <> "" Then
                        ' Maps a checkbox value to the '1'/'0' text stored in the cua_ flag
                        ' columns. CBool turns an empty cell (Nothing) into False, so it becomes
                        ' "0".
                        Dim toFlag As Func(Of Boolean, String) = Function(flag As Boolean) If(flag, "1", "0")
                        Dim chAll As String = toFlag(CBool(.Cells(i, .Columns("전체").Index).Value))
                        Dim chRead As String = toFlag(CBool(.Cells(i, .Columns("조회").Index).Value))
                        Dim chInsert As String = toFlag(CBool(.Cells(i, .Columns("저장").Index).Value))
                        ' The variable names do not follow the columns: chUpdate holds 삭제 and is
                        ' written to cua_delete, while chDelete holds 인쇄 and is written to
                        ' cua_print.
                        Dim chUpdate As String = toFlag(CBool(.Cells(i, .Columns("삭제").Index).Value))
                        Dim chDelete As String = toFlag(CBool(.Cells(i, .Columns("인쇄").Index).Value))
                        ' The record is built before the increment below. For a new form,
                        ' newRec.ProSeq is therefore one lower than the cua_seq inserted; with
                        ' MaxSeqSeek at 5, ProSeq is 5 and cua_seq is 6.
                        Dim newRec As userAuthRecord = spreadToType(i, mySeq)
                        ' UserFormExist ignores soft-deleted rows, so a form that was deleted
                        ' earlier takes the REPLACE path. REPLACE overwrites any row that clashes
                        ' on the table's unique key instead of failing with a duplicate error.
                        If Not UserFormExist(uID, FormCode) Then
                            Try
                                mySeq += 1
                                uSql = $"REPLACE INTO ceruserauth 
            ( cua_form, cua_formname, cua_id, cua_seq, cua_auth, cua_read, cua_insert, cua_delete, cua_print, cua_certyn, cua_dc, 
            cua_inuser, cua_upuser, cua_dcuser, cua_indate, cua_update, cua_dcdate, cua_insign, cua_upsign, cua_dcsign, cua_incert, 
            cua_upcert, cua_dccert, cua_etc1, cua_etc2, cua_etc3, cua_etc4, cua_etc5 ) 
            VALUES ( 
            '{SqlText(FormCode)}' , '{SqlText(myName)}', '{SqlText(uID)}', {mySeq}, '{chAll}', '{chRead}', '{chInsert}', '{chUpdate}', '{chDelete}', '0', '0', 
            '{SqlText(mUsrR.ID)}', '', '', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '', '', NULL, NULL, NULL, '', 
             '', '', '', '', '', '', '') "

                                ' The ceruserauth write comes first. The authnew mirror and the
                                ' "A" log entry follow only if it did not throw, because an
                                ' exception jumps straight to the Catch.
                                modCommon.My_EXECUTE(myCon, uSql, WSREC.DBDir)
                                modBojo.authTableInsert(newRec, "C")
                                modBojo.authLogTableInsert(newRec, "A", "", "C")
                            Catch ex As Exception
                                ' A failed row is logged with its SQL and the loop moves on, so
                                ' one bad row does not stop the remaining rows from being saved.
                                modCommon.ErrLog2(uSql, True)
                            End Try
                        Else
                            Try
                                ' This UPDATE has no cua_dc filter, so it also rewrites the flags
                                ' on soft-deleted rows for the same user and form.
                                uSql = $" UPDATE ceruserauth SET 
            cua_auth = '{chAll}' , 
            cua_read = '{chRead}' , 
            cua_insert = '{chInsert}' , 
            cua_delete = '{chUpdate}' , 
            cua_print = '{chDelete}' , 
            cua_upuser = '{SqlText(mUsrR.ID)}' , 
            cua_update = DATE_FORMAT(Now(),'%Y%m%d%H%i%s') 
            WHERE cua_id = '{SqlText(uID)}' 
            And cua_form = '{SqlText(FormCode)}' "
                                modCommon.My_EXECUTE(myCon, uSql, WSREC.DBDir)
                                ' userAuthExist receives newRec.oldAuth. The log type below is
                                ' chosen from the oldAuth value after this call: "A" when it
                                ' equals newAuth, "U" otherwise.
                                Dim tempExist As Boolean = userAuthExist(uID, newRec.ProCode, newRec.oldAuth)
                                ' authnew is re-synced only when progAuthChecked accepts the new
                                ' flag array or userAuthExist reports an existing entry. Otherwise
                                ' nothing reaches authnew or the log.
                                If progAuthChecked(newRec.proAuth) OrElse tempExist Then
                                    modBojo.authTableInsert(newRec, "C")
                                    If Trim(newRec.oldAuth) = Trim(newRec.newAuth) Then
                                        modBojo.authLogTableInsert(newRec, "A", , "C")
                                    Else
                                        modBojo.authLogTableInsert(newRec, "U", , "C")
                                    End If
                                End If

                            Catch ex As Exception
                                modCommon.ErrLog2(uSql, True)
                            End Try

                        End If
                    End If

NextPhase: Next i
            End With
        End If
    End Sub

    ''' <summary>
    ''' Returns early when any row's 조회 cell, upper-cased, equals the upper-cased Form. Otherwise it
    ''' hands over to InsertRow, which runs its own duplicate check on 서식코드.
    ''' </summary>
    Public Sub ChekDataSpread(ByVal Form As String, formName As String)

        For i As Integer = 0 To Sv.RowCount - 1

            Dim test = CellX(Sv, i, "조회").Value

            Dim formCodes As String = UCase(Form)
            Dim formCodeTst = UCase(CellX(Sv, i, "조회").Value)

            If formCodes = formCodeTst Then

                Return

            End If
        Next
        Dim RowPos = Sv.ActiveRowIndex
        InsertRow(Form, formName)
    End Sub

    ''' <summary>
    ''' Appends a row for Form with all five checkboxes ticked, unless a visible row already carries
    ''' that exact code. Hidden rows do not block the append, so a form removed earlier can be added
    ''' again as a new visible row.
    ''' </summary>
    Public Sub InsertRow(ByVal Form As String, FormName As String)
        Dim Scnt = Sv.RowCount
        For i As Integer = 0 To Sv.RowCount - 1

            If Sv.GetRowVisible(i) = True Then

                ' The duplicate check runs only while column 1 is visible. With that column
                ' hidden, no row blocks the append.
                If Sv.GetColumnVisible(1) = True Then

                    If CellX(Sv, i, "서식코드").Value = Form Then
                        Return

                    End If

                End If

            End If


        Next

        ' The new row's index is the old count. For example, with 4 rows Scnt is 4 and the sheet
        ' grows to 5.
        Sv.RowCount = Scnt + 1

        ' If the newly exposed last row already holds a code, another row is inserted after it and
        ' used instead, so existing data is not overwritten.
        If Not String.IsNullOrWhiteSpace(CellX(Sv, Scnt, "서식코드").Value) Then

            Scnt = Scnt + 1
            Sv.AddRows(Scnt, 1)
        End If

        CellX(Sv, Scnt, "서식명칭").Value = FormName
        CellX(Sv, Scnt, "서식코드").Value = Form

        CellX(Sv, Scnt, "전체").Value = True
        CellX(Sv, Scnt, "조회").Value = True
        CellX(Sv, Scnt, "저장").Value = True
        CellX(Sv, Scnt, "삭제").Value = True
        CellX(Sv, Scnt, "인쇄").Value = True


        ' Puts the cursor on the new row so the user sees the form that was just added.
        Sv.SetActiveCell(Scnt, 0)
    End Sub
    ''' <summary>
    ''' Returns False, and leaves the grid as it was, when the query throws or the user has no
    ''' ceruserauth rows that are not soft-deleted. Otherwise it replaces the whole grid with those
    ''' rows in cua_form order and returns True.
    ''' </summary>
    Public Function UserFormsLoad(ByVal UsID As String, ByVal UsName As String) As Boolean

        Dim rs As DataTable = Nothing
        Dim rpos As Integer = 0
        Dim sql As String = ""

        Try
            sql = $" SELECT * FROM ceruserauth
                       WHERE cua_id = '{SqlText(UsID)}' 
                       AND cua_dc <> '1' 
                       ORDER BY cua_form ASC "
            rs = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)

        Catch ex As Exception
            modCommon.ErrLog2(sql, True)
            Return False
        End Try
        If rs.Rows.Count = 0 Then
            rs = Nothing
            Return False
        End If

        Dim Chk1 As String
        Dim Chk2 As String
        Dim Chk3 As String
        Dim Chk4 As String
        Dim Chk5 As String

        UserFormsLoad = True
        ' Setting the count to 0 before sizing it discards every earlier row, hidden ones
        ' included. Without this, stale hidden rows would be treated as removals by the next
        ' UsersSave.
        Sv.RowCount = 0
        Sv.RowCount = rs.Rows.Count

        For Each Row As DataRow In rs.Rows
            Dim formCode As String = Trim("" & Row("cua_form"))
            Dim formName As String = Trim("" & Row("cua_formname"))

            Chk1 = Trim("" & Row("cua_auth"))
            Chk2 = Trim("" & Row("cua_read"))
            Chk3 = Trim("" & Row("cua_insert"))
            Chk4 = Trim("" & Row("cua_delete"))
            Chk5 = Trim("" & Row("cua_print"))

            CellX(Sv, rpos, "서식명칭").Value = Trim(formName)
            CellX(Sv, rpos, "서식코드").Value = Trim(formCode)
            ' Only the exact text "1" ticks a box. "0", an empty value or any other text leaves it
            ' unticked.
            If Chk1 = "1" Then
                CellX(Sv, rpos, "전체").Value = True
            Else
                CellX(Sv, rpos, "전체").Value = False
            End If
            If Chk2 = "1" Then
                CellX(Sv, rpos, "조회").Value = True
            Else
                CellX(Sv, rpos, "조회").Value = False
            End If
            If Chk3 = "1" Then
                CellX(Sv, rpos, "저장").Value = True
            Else
                CellX(Sv, rpos, "저장").Value = False
            End If
            If Chk4 = "1" Then
                CellX(Sv, rpos, "삭제").Value = True
            Else
                CellX(Sv, rpos, "삭제").Value = False
            End If
            If Chk5 = "1" Then
                CellX(Sv, rpos, "인쇄").Value = True
            Else
                CellX(Sv, rpos, "인쇄").Value = False
            End If
            rpos += 1
        Next

        Sv.SetActiveCell(0, Sv.ColumnCount)

        rs = Nothing

    End Function
    ''' <summary>
    ''' Empties the grid: cell contents are cleared first and then all rows are dropped.
    ''' </summary>
    Public Sub UserClear()
        With Sv
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0
        End With
    End Sub

    ''' <summary>
    ''' Returns the kt_myung of the first row that KtRepository.CheckCodeSeek gives for Code. If the
    ''' lookup throws or finds nothing, it returns "".
    ''' </summary>
    Public Function ktSeek(ByVal Code As String)

        Dim rs As DataTable = Nothing
        Dim sql As String = ""

        Try

            rs = KtRepository.CheckCodeSeek(Code)

        Catch ex As Exception
            modCommon.ErrLog("csp제증명", "mod제증명.ktSeek()", sql, True)
            Return ""

        End Try
        If rs.Rows.Count = 0 Then
            rs = Nothing
            Return ""
        End If
        ktSeek = Trim("" & rs.Rows(0)("kt_myung"))
        rs = Nothing
    End Function
    ''' <summary>
    ''' True when CeruserauthRepository.CerUserFormsExist returns at least one row for tUser.
    ''' </summary>
    Public Function CerUserFormsExist(ByVal tUser As String) As Boolean

        Dim rs As DataTable = CeruserauthRepository.CerUserFormsExist(tUser)
        If rs.Rows.Count = 0 Then
            CerUserFormsExist = False
        Else
            CerUserFormsExist = True
        End If

    End Function
    ''' <summary>
    ''' Returns the acting user's user_part when their member row has a user_jungji not earlier than
    ''' today, and "" otherwise. The date is formatted as fixed-width %Y%m%d text, so comparing it
    ''' as text orders it like a date.
    ''' </summary>
    Public Function AdminCheck() As String
        Dim rs As DataTable = Nothing
        AdminCheck = ""
        Dim sql As String = $" SELECT * FROM member 
    WHERE user_id = '{SqlText(mUsrR.ID)}' 
    AND user_jungji >= date_format(Now(),'%Y%m%d') "
        rs = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)
        If rs.Rows.Count > 0 Then AdminCheck = "" & rs.Rows(0)("user_part")
        rs = Nothing
    End Function
    ''' <summary>
    ''' Only the Delete key is handled. It hides or removes the selected rows, depending on ReMove.
    ''' </summary>
    Private Sub DList_KeyDown(sender As Object, e As KeyEventArgs)

        If Sv.RowCount > 0 Then

            Select Case e.KeyCode

                Case Keys.Delete

                    If Sv.RowCount = 0 Then Return
                    SelectedAllVisible()

            End Select
        End If

    End Sub
    ''' <summary>
    ''' True when member has a row for tUser. A failed query counts as no user.
    ''' </summary>
    Public Function UserExist(ByVal tUser As String) As Boolean
        Dim rs As DataTable = Nothing
        Dim sql As String = ""
        Try
            sql = " SELECT user_id FROM member "
            sql = sql & " WHERE user_id = '" & SqlText(tUser) & "' "
            rs = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)
        Catch ex As Exception
            modCommon.ErrLog2(sql, True)
            Return False
        End Try
        If rs.Rows.Count = 0 Then
            UserExist = False
        Else
            UserExist = True
        End If
    End Function

    ''' <summary>
    ''' Only rows that are not soft-deleted count, so a form deleted earlier reports False and gets
    ''' inserted again.
    ''' </summary>
    Friend Function UserFormExist(ByVal UsID As String, ByVal Form As String) As Boolean
        Dim rs As DataTable = Nothing
        Dim sql As String = $" SELECT * FROM ceruserauth 
    WHERE cua_id = '{SqlText(UsID)}' 
    AND cua_form = '{SqlText(Form)}' 
    AND cua_dc <> '1' "
        rs = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)
        If rs.Rows.Count = 0 Then
            UserFormExist = False
        Else
            UserFormExist = True
        End If
    End Function
    ''' <summary>
    ''' Saves the grid for uID. It does nothing when the grid holds no data, uID is blank or uID is
    ''' not in member. The first pass writes visible rows and collects hidden ones. The second pass
    ''' soft-deletes each hidden form that is not also visible elsewhere in the grid.
    ''' </summary>
    Public Sub UsersSave()
        If sprList.ActiveSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then Return
        If Trim(uID) = "" OrElse Not UserExist(uID) Then Return
        ' The sequence restarts at 0 on every save and advances once per coded visible row. With
        ' two coded rows A and B, both new, A is inserted with cua_seq 1 and B with 2, while their
        ' records carry ProSeq 0 and 1.
        Dim mySeq As Integer = 0
        Dim uSql As String = ""

        Dim Sp As SheetView = Sv

        Dim Vlist As New List(Of Integer)
        Dim SList As New List(Of String)
        For i As Integer = 0 To sprList.ActiveSheet.RowCount - 1
            If Sp.Rows(i).Visible = False Then
                Vlist.Add(i)
                GoTo nexter

            End If

            ' Name and code are read by position, columns 0 and 1, while other methods look them
            ' up by header. Reordering the grid columns would break this pair.
            Dim myName As String = Trim(Sp.GetText(i, 0))
            Dim FormCode As String = Trim(Sp.GetText(i, 1))

            If Trim(FormCode) <> "" Then
                Dim toFlag As Func(Of Boolean, String) = Function(flag As Boolean) If(flag, "1", "0")
                Dim chAll As String = toFlag(CBool(CellX(Sp, i, "전체").Value))
                Dim chRead As String = toFlag(CBool(CellX(Sp, i, "조회").Value))
                Dim chInsert As String = toFlag(CBool(CellX(Sp, i, "저장").Value))
                Dim chUpdate As String = toFlag(CBool(CellX(Sp, i, "삭제").Value))
                Dim chDelete As String = toFlag(CBool(CellX(Sp, i, "인쇄").Value))

                Dim newRec As userAuthRecord = spreadToType(i, mySeq)
                mySeq += 1
                ' The insert and update SQL match ChartFormAdd, except that this UPDATE adds
                ' cua_dc <> '1', so it touches only rows that are not soft-deleted.
                If Not UserFormExist(uID, FormCode) Then
                    uSql = "REPLACE INTO ceruserauth "
                    uSql = uSql & " ( cua_form, cua_formname, cua_id, cua_seq, cua_auth, cua_read, cua_insert, cua_delete, cua_print, cua_certyn, cua_dc, "
                    uSql = uSql & " cua_inuser, cua_upuser, cua_dcuser, cua_indate, cua_update, cua_dcdate, cua_insign, cua_upsign, cua_dcsign, cua_incert, "
                    uSql = uSql & " cua_upcert, cua_dccert, cua_etc1, cua_etc2, cua_etc3, cua_etc4, cua_etc5 ) "
                    uSql = uSql & " VALUES ( "
                    uSql = uSql & " '" & SqlText(FormCode) & "' , '" & SqlText(myName) & "' , '" & SqlText(uID) & "' , " & mySeq & " ,  '" & chAll & "', '" & chRead & "' , '" & chInsert & "' , '" & chUpdate & "' , '" & chDelete & "' , '0' , '0' , "
                    uSql = uSql & " '" & SqlText(mUsrR.ID) & "' , '' , '' , DATE_FORMAT(now(),'%Y%m%d%H%i%s') , '' , '' , NULL , NULL , NULL , '' , "
                    uSql = uSql & " '' , '' , '' , '' , '' , '' , '' ) "
                    modCommon.My_EXECUTE(myCon, uSql, WSREC.DBDir)
                    modBojo.authTableInsert(newRec, "C")
                    modBojo.authLogTableInsert(newRec, "A", , "C")

                Else
                    uSql = " UPDATE ceruserauth SET "
                    uSql = uSql & " cua_auth = '" & chAll & "' , "
                    uSql = uSql & " cua_read = '" & chRead & "' , "
                    uSql = uSql & " cua_insert = '" & chInsert & "' , "
                    uSql = uSql & " cua_delete = '" & chUpdate & "' , "
                    uSql = uSql & " cua_print = '" & chDelete & "' , "
                    uSql = uSql & " cua_upuser = '" & SqlText(mUsrR.ID) & "' , "
                    uSql = uSql & " cua_update =  DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
                    uSql = uSql & " WHERE cua_id = '" & SqlText(uID) & "' "
                    uSql = uSql & " AND cua_form = '" & SqlText(FormCode) & "' "
                    uSql = uSql & " AND cua_dc <> '1' "
                    modCommon.My_EXECUTE(myCon, uSql, WSREC.DBDir)
                    Dim tempExist As Boolean = userAuthExist(uID, newRec.ProCode, newRec.oldAuth)
                    If progAuthChecked(newRec.proAuth) OrElse tempExist Then
                        modBojo.authTableInsert(newRec, "C")
                        If Trim(newRec.oldAuth) = Trim(newRec.newAuth) Then
                            modBojo.authLogTableInsert(newRec, "A", , "C")
                        Else
                            modBojo.authLogTableInsert(newRec, "U", , "C")
                        End If
                    End If
                End If
            End If
nexter:
        Next i

        ' delSeq starts at 0 on each save and numbers only the deletion records passed to the log.
        Dim delSeq As Integer
        For i As Integer = 0 To Vlist.Count - 1

            Dim newRec As userAuthRecord

            Dim FormCode As String = Trim(CellX(Sp, Vlist(i), "서식코드").Value)

            ' When the same code is visible in another row, for example a form removed and then
            ' added again, the hidden row is ignored and nothing is deleted.
            If Not DataChk(FormCode) Then

                '권한명칭
                Dim FormName As String = Trim(CellX(Sp, Vlist(i), "서식명칭").Value)

                '실행
                newRec = DeleteUserType(FormCode, FormName, delSeq)
                delSeq += 1

                ' Only cua_dc is set here. Delete and UserDelete also stamp cua_dcuser and
                ' cua_dcdate.
                uSql = $" UPDATE ceruserauth SET 
        cua_dc = '1' 
        WHERE cua_id = '{SqlText(uID)}' 
        And cua_form = '{SqlText(FormCode)}' "
                modCommon.My_EXECUTE(myCon, uSql, WSREC.DBDir)

                ' Removes the user's authnew entry for this form, but only where auth_index is '1'
                ' and auth_gubun is 'C'. Template rows with index '0' are untouched.
                uSql = $" DELETE FROM authnew 
        WHERE auth_index = '1' 
        AND auth_user = '{SqlText(uID)}'
        AND auth_procode = '{SqlText(FormCode)}'
	      And auth_gubun = 'C'"
                modCommon.My_EXECUTE(myCon, uSql, WSREC.DBDir)
                modBojo.authLogTableInsert(newRec, "D", , "C")

            End If

        Next

        Sp = Nothing
    End Sub

    ''' <summary>
    ''' True when a visible row's 서식코드 equals form exactly. Case counts here, unlike the upper-cased
    ''' comparison in ChekDataSpread.
    ''' </summary>
    Private Function DataChk(form As String) As Boolean

        For rows As Integer = 0 To Sv.RowCount - 1
            If Sv.Rows(rows).Visible Then

                If form = CellX(Sv, rows, "서식코드").Value Then

                    Return True

                End If
            End If

        Next

        Return False
    End Function

    ''' <summary>
    ''' Builds the record logged for a removed form: every flag is "0", proAuth slots 1 to 6 mirror
    ''' the flags, and newAuth is those slots joined with no separator.
    ''' </summary>
    Private Function DeleteUserType(ByVal code As String, myung As String, seq As Integer) As userAuthRecord
        DeleteUserType = Nothing
        uaRecordClear(DeleteUserType)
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
    ''' In Batch mode, removes the forms visible in the grid from every user in ListID. Otherwise,
    ''' removes every form of uID. Both modes ask for confirmation and return True only after the
    ''' user answers Yes.
    ''' </summary>
    Public Function UserDelete(Optional ByVal Batch As Boolean = False, Optional ByVal ListID As List(Of String) = Nothing) As Boolean
        Dim sql As String


        If sprList.ActiveSheet.RowCount = 0 Then
            Msg("추가된 서식이 없습니다.!!!")
            Return False
        End If

        '탭일 경우
        If Batch Then

            Dim listForm As New List(Of String)
            Dim listFormName As New List(Of String)

            If ListID.Count = 0 Then
                Msg("사용자가 등록되지 않았습니다.")
                Return False

            End If

            With sprList.ActiveSheet

                '스프레드로드
                For row As Integer = 0 To .GetLastNonEmptyRow(
                                      NonEmptyItemFlag.Data)
                    '보이는 행만
                    If .Rows(row).Visible Then
                        Dim formCode As String = Trim(.Cells(row, .Columns("서식코드").Index).Value)
                        If formCode = "" Then GoTo nexterTab
                        ' This text is only for the confirmation message: it is indented and
                        ' wrapped in backticks, one form per line.
                        Dim formName As String = "   " & "`" & Trim(.Cells(row, .Columns("서식명칭").Index).Value) & "`"

                        listForm.Add(formCode)
                        listFormName.Add(formName)

                    End If

nexterTab:

                Next

            End With

            If listForm.Count = 0 Then

                Msg("서식이 등록되지 않았습니다.")
                Return False

            End If

            ' Msg returns the DialogResult of the YesNo box. Any answer other than Yes returns
            ' False without touching the database.
            Select Case Msg("선택된 서식들의 권한을 삭제하겠습니까?" & vbCrLf & vbCrLf & "삭제할 서식리스트: " & vbCrLf & Join(listFormName.ToArray, vbCrLf), MessageBoxButtons.YesNo)

                Case DialogResult.Yes
                    sql = " UPDATE ceruserauth SET "
                    sql = sql & " cua_dc = '1' , "
                    sql = sql & " cua_dcuser = '" & SqlText(mUsrR.ID) & "' , "
                    sql = sql & " cua_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
                    ' Each ID is escaped, joined with "', '" and wrapped in the outer quotes. For
                    ' example, u1 and u2 become ('u1', 'u2'). One UPDATE therefore covers every
                    ' user and form pair.
                    sql = sql & " WHERE cua_id IN ('" & Join(ListID.ConvertAll(Of String)(AddressOf SqlText).ToArray, "', '") & "') "
                    sql = sql & " AND cua_form IN ('" & Join(listForm.ConvertAll(Of String)(AddressOf SqlText).ToArray, "', '") & "') "
                    modCommon.My_EXECUTE(myCon, sql, WSREC.DBDir)

                    For Count As Integer = 0 To ListID.Count - 1

                        ' The authnew entries to remove are fetched per user for the listed forms,
                        ' so each deletion gets its own "D" log entry.
                        Dim rec As List(Of userAuthRecord) = AuthNewRepository.GetauthNewBatchDelete(ListID(Count), listForm, "C")

                        For Each Row As userAuthRecord In rec

                            Dim delSql As String = $"DELETE FROM authnew 
             WHERE auth_index = '1' 
             AND auth_user = '{SqlText(ListID(Count))}'
             AND auth_procode = '{SqlText(Row.ProCode)}'
             AND auth_gubun = 'C'"

                            modCommon.My_EXECUTE(myCon, delSql, WSREC.DBDir)
                            modBojo.authLogTableInsert(Row, "D", , "C")
                        Next

                    Next

                Case Else
                    Return False

            End Select


            Return True


        Else

            If Trim(uID) = "" Then

                Msg("사용자를 선택하세요.!!!")
                Return False
            End If

            ' The confirmation names uID and uName. Delete then works on uID alone, whatever the
            ' grid shows.
            Select Case Msg($"{uID}({uName})의 제증명 권한을 삭제하시겠습니까?", MessageBoxButtons.YesNo)
                Case DialogResult.Yes
                    Delete()
                Case Else
                    Return False
            End Select
            Return True
        End If
    End Function
    ''' <summary>
    ''' Soft-deletes all of uID's ceruserauth rows, stamping the acting user and the time. Then it
    ''' deletes, and logs as "D", each authnew entry that AuthNewRepository.GetauthNewDelete returns
    ''' for the user with kind "C".
    ''' </summary>
    Public Sub Delete()
        Dim sql As String = $" UPDATE ceruserauth SET 
    cua_dc = '1' , 
    cua_dcuser = '{SqlText(mUsrR.ID)}' , 
    cua_dcdate = DATE_FORMAT(Now(),'%Y%m%d%H%i%s') 
    WHERE cua_id = '{SqlText(uID)}' "
        modCommon.My_EXECUTE(myCon, sql, WSREC.DBDir)

        Dim rec As List(Of userAuthRecord) = AuthNewRepository.GetauthNewDelete(uID, "C")

        For Each Row As userAuthRecord In rec

            sql = $"DELETE FROM authnew 
      WHERE auth_index = '1' 
      AND auth_user = '{SqlText(uID)}'
      AND auth_procode = '{SqlText(Row.ProCode)}'
      AND auth_gubun = 'C'"

            modCommon.My_EXECUTE(myCon, sql, WSREC.DBDir)
            modBojo.authLogTableInsert(Row, "D", , "C")
        Next


    End Sub
    ''' <summary>
    ''' Does the same as Delete for every ID in listID. It does nothing while the grid is empty,
    ''' even though the grid contents are not used otherwise.
    ''' </summary>
    Public Sub DeleteBatchAuth(listID As List(Of String))

        If Sv.RowCount > 0 Then
            For Cnt = 0 To listID.Count - 1
                Dim sql As String = $" UPDATE ceruserauth SET 
    cua_dc = '1' , 
    cua_dcuser = '{SqlText(mUsrR.ID)}' , 
    cua_dcdate = DATE_FORMAT(Now(),'%Y%m%d%H%i%s') 
    WHERE cua_id = '{SqlText(listID(Cnt))}' "
                modCommon.My_EXECUTE(myCon, sql, WSREC.DBDir)
                Dim rec As List(Of userAuthRecord) = AuthNewRepository.GetauthNewDelete(listID(Cnt), "C")


                For Each Row As userAuthRecord In rec

                    sql = $"DELETE FROM authnew 
      WHERE auth_index = '1' 
      AND auth_user = '{SqlText(listID(Cnt))}'
      AND auth_procode = '{SqlText(Row.ProCode)}'
      AND auth_gubun = 'C'"

                    modCommon.My_EXECUTE(myCon, sql, WSREC.DBDir)
                    modBojo.authLogTableInsert(Row, "D", , "C")
                Next


            Next
        End If
    End Sub
    ''' <summary>
    ''' A left click on columns 0 and 1 is ignored. A left click on a checkbox column header flips
    ''' that whole column. A right click on a cell opens the ListconText menu at the mouse.
    ''' </summary>
    Private Sub sprList_CellClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellClick
        If e.Column < 2 And e.Button = MouseButtons.Left Then Return
        If e.Button = MouseButtons.Left And e.ColumnHeader Then
            GetCheckBoxValue(e.Column)
        ElseIf e.Button = MouseButtons.Right And Not e.ColumnHeader Then
            ListconText.Show(MousePosition)
        End If
    End Sub
    ''' <summary>
    ''' Flips a whole column. If some cells are unticked, those get ticked; if none are unticked,
    ''' all are cleared together with 전체; if all are unticked, all get ticked. For example, with 3
    ''' rows and 1 unticked cell, only that cell is ticked. Column 2 also drives columns 3 to 6.
    ''' </summary>
    Private Sub GetCheckBoxValue(column As Integer)
        Dim Unchecked As Integer
        For rows As Integer = 0 To Sv.RowCount - 1
            If CellX(Sv, rows, column).Value = False Then
                Unchecked += 1
            End If
        Next
        If Unchecked > 0 And Unchecked <> Sv.RowCount Then
            For rows As Integer = 0 To Sv.RowCount - 1
                If CellX(Sv, rows, column).Value = False Then
                    CellX(Sv, rows, column).Value = True
                    If column = 2 Then
                        For a As Integer = 3 To 6
                            CellX(Sv, rows, a).Value = True
                        Next
                    End If
                End If
            Next
        ElseIf Unchecked = 0 Then
            For rows As Integer = 0 To Sv.RowCount - 1
                CellX(Sv, rows, column).Value = False
                CellX(Sv, rows, "전체").Value = False
                If column = 2 Then
                    For a As Integer = 3 To 6
                        CellX(Sv, rows, a).Value = False
                    Next
                End If
            Next
        ElseIf Unchecked = Sv.RowCount Then
            For rows As Integer = 0 To Sv.RowCount - 1
                Sv.Cells(rows, column).Value = True
                If column = 2 Then
                    For a As Integer = 3 To 6
                        CellX(Sv, rows, a).Value = True
                    Next
                End If
                ' After ticking, a row gets 전체 only if columns 3 to 6 are all ticked. The mixed
                ' branch above never sets 전체 itself.
                Dim check As Boolean = True
                For a As Integer = 3 To 6
                    If CellX(Sv, rows, a).Value = False Then
                        check = False
                    End If
                Next
                If check Then
                    CellX(Sv, rows, "전체").Value = True
                End If
            Next
            Return
        End If
    End Sub
    ''' <summary>
    ''' Runs when a checkbox is clicked. Column 2 pushes its new state to columns 3 to 6, and then
    ''' 전체 is recomputed from columns 3 to 6 on that row.
    ''' </summary>
    Private Sub sprList_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprList.ButtonClicked
        Dim Allchk As Boolean = True
        If e.Column = 2 Then
            If CellX(Sv, e.Row, e.Column).Value = True Then
                For row As Integer = 3 To 6
                    CellX(Sv, e.Row, row).Value = True
                Next
            Else
                For row As Integer = 3 To 6
                    CellX(Sv, e.Row, row).Value = False
                Next
            End If
        End If
        For cell As Integer = 3 To 6
            If CellX(Sv, e.Row, cell).Value = False Then
                Allchk = False
            End If
        Next
        ' 전체 is ticked only when every cell in columns 3 to 6 is ticked. If any is off, it is
        ' cleared.
        If Allchk Then CellX(Sv, e.Row, "전체").Value = True : Return
        CellX(Sv, e.Row, "전체").Value = False
    End Sub
    ''' <summary>
    ''' Forwards the tab change to listeners as SelectedTabBooleanValue.
    ''' </summary>
    Private Sub tabList_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs)
        RaiseEvent SelectedTabBooleanValue()
    End Sub
    Private Sub sprList_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles sprList.KeyDown
        Call DList_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' Acts only when the active row is visible. With ReMove set, the selected rows are removed
    ''' outright. Otherwise they are hidden and the cursor moves to a visible row. When nothing is
    ''' selected, the active row itself is hidden.
    ''' </summary>
    Private Sub SelectedAllVisible()
        If Sv.Rows(Sv.ActiveRowIndex).Visible Then
            ' The indices come back highest first, so removing a row never shifts the index of a
            ' row still waiting to be removed.
            Dim selectedRows As List(Of Integer) = GetSelectedRows()
            Dim lastData As Integer = Sv.ActiveRowIndex + 1
            For Each sRow As Integer In selectedRows
                If ReMove Then
                    Sv.RemoveRows(sRow, 1)
                Else
                    ' lastNum is the last visible row before hiding, and TrueLast the last visible
                    ' row after it. If the cursor was on the old last row, it jumps to the new
                    ' last one.
                    Dim lastNum As Integer = GetTrueLastData()
                    Sv.Rows(sRow).Visible = False
                    Dim firstNum As Integer = Rowvisisbile()
                    Dim rwpos As Integer = ActiveRow()
                    Dim TrueLast As Integer = GetTrueLastData()
                    If selectedRows.Count > 1 Then
                        ' With several rows selected, the cursor moves down by the number of
                        ' selected rows from the row just hidden.
                        Sv.SetActiveCell(sRow + selectedRows.Count, Sv.ActiveColumnIndex)
                    Else
                        ' Repositions until the active row is visible: to the new last visible
                        ' row, the first visible row, or the next visible row at or after the
                        ' cursor.
                        For i As Integer = rwpos To Sv.RowCount - 1
                            If Sv.Rows(Sv.ActiveRowIndex).Visible = True Then
                                Return

                            End If
                            If Sv.ActiveRowIndex = lastNum Then
                                Sv.SetActiveCell(TrueLast, Sv.ActiveColumnIndex)
                            ElseIf i = firstNum Then
                                Sv.SetActiveCell(firstNum, Sv.ActiveColumnIndex)
                            Else
                                Sv.SetActiveCell(rwpos, Sv.ActiveColumnIndex)
                            End If
                        Next
                    End If
                End If
            Next

            If ReMove = False And selectedRows.Count = 0 Then
                Dim lastNum As Integer = GetTrueLastData()
                Sv.ActiveRow.Visible = False
                Dim firstNum As Integer = Rowvisisbile()
                Dim rwpos As Integer = ActiveRow()
                Dim TrueLast As Integer = GetTrueLastData()
                For i As Integer = rwpos To Sv.RowCount - 1
                    If Sv.Rows(Sv.ActiveRowIndex).Visible = True Then
                        Exit For
                    ElseIf Sv.ActiveRowIndex = lastNum Then
                        Sv.SetActiveCell(TrueLast, Sv.ActiveColumnIndex)
                    ElseIf i = firstNum Then
                        Sv.SetActiveCell(firstNum, Sv.ActiveColumnIndex)
                    Else
                        Sv.SetActiveCell(rwpos, Sv.ActiveColumnIndex)
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' A row counts as selected when its cell in the active column is selected. Rows are returned
    ''' in descending order.
    ''' </summary>
    Private Function GetSelectedRows() As List(Of Integer)
        Dim Vlist As New List(Of Integer)
        For i As Integer = Sv.RowCount - 1 To 0 Step -1
            If Sv.IsSelected(i, Sv.ActiveColumnIndex) Then Vlist.Add(i)
        Next
        Return Vlist
    End Function
    ''' <summary>
    ''' Index of the first visible row. It returns 0 when every row is hidden, which callers cannot
    ''' tell apart from row 0.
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
    ''' Index of the last visible row, or 0 when every row is hidden.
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
    ''' The first visible row at or after the cursor. It falls back to 0 when none follows.
    ''' </summary>
    Private Function ActiveRow()
        Dim myrow As Integer = Sv.ActiveRowIndex
        For i As Integer = myrow To Sv.RowCount - 1
            If Sv.Rows(i).Visible Then
                Return i
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' The context-menu delete. It is ignored when the grid holds no data.
    ''' </summary>
    Friend Sub 삭제ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 삭제ToolStripMenuItem.Click
        If Sv.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then Return
        SelectedAllVisible()
    End Sub
    ''' <summary>
    ''' Rewrites the auth_index '0' entries in authnew for buCode and gubun. The old entries are
    ''' always deleted first; then each named row whose flags pass progAuthChecked is inserted. An
    ''' empty grid therefore just clears the stored entries.
    ''' </summary>
    Public Sub baseSave(buCode As String, Optional gubun As String = "")

        Dim Sql As String

        If Sv.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then
            AuthNewRepository.DeleteData(buCode, gubun)
            Return
        End If

        '디비에 기존 데이터 덜어내기.
        AuthNewRepository.DeleteData(buCode, gubun)

        ' Slots 1 to 5 receive grid columns 2 to 6 and feed auth_auth, auth_select, auth_insert,
        ' auth_delete and auth_print. For example, ticks in columns 2 and 4 give auth_auth '1' and
        ' auth_insert '1'. The array is reused and passed to progAuthClear before each row.
        Dim Auths(5) As String

        For i As Integer = 0 To Sv.RowCount - 1
            Dim Form As String = Trim(CellX(Sv, i, "서식명칭").Value)

            If Trim(Form) = "" Then Continue For '서식명칭 없을경우

            Dim Code = Trim(CellX(Sv, i, "서식코드").Value)

            ' Every row is stored with sequence 0, so the ORDER BY auth_procode in BaseLoad is
            ' what gives the order.
            Dim mSeq As String = "0" '순서

            progAuthClear(Auths)

            For Ci As Integer = 2 To 6

                If Sv.Cells(i, Ci).Value = True Then Auths(Ci - 1) = "1"

            Next

            If progAuthChecked(Auths) Then

                Sql = " REPLACE INTO authnew "
                Sql = Sql & " ( auth_index, auth_user, auth_procode, auth_promyung, auth_proseq, auth_auth, auth_select, auth_insert, auth_delete, auth_print, auth_inuser, "
                Sql = Sql & " auth_etc1, auth_etc2, auth_etc3, auth_gubun)  "
                Sql = Sql & " VALUES ( "
                Sql = Sql & " '0', '" & SqlText(buCode) & "', '" & SqlText(Code) & "', '" & SqlText(Form) & "', " & mSeq & ", '" & Auths(1) & "', '" & Auths(2) & "', '" & Auths(3) & "', "
                Sql = Sql & " '" & Auths(4) & "', '" & Auths(5) & "', '" & SqlText(mUsrR.ID) & "', '', '', '','" & SqlText(gubun) & "') "

                modCommon.My_EXECUTE(myCon, Sql, WSREC.DBDir)

            End If

        Next

    End Sub
    ''' <summary>
    ''' Replaces the grid with the auth_index '0' entries for buCode and gubun, ordered by code.
    ''' auth_auth also accepts "YES", in any case, as granted. auth_update is read but has no column
    ''' in the grid.
    ''' </summary>
    Public Sub BaseLoad(buCode As String, Optional gubun As String = "")

        Dim rs As DataTable, rpos As Integer, oldAuth(6) As String, Sql As String

        '전체
        With Sv
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0
        End With
        Sql = $" SELECT * FROM authnew 
    WHERE auth_index = '0' 
    AND auth_user = '{SqlText(buCode)}' 
    And auth_gubun = '{SqlText(gubun)}'
    ORDER BY auth_procode ASC "
        rs = modCommon.My_SELECT(myCon, Sql, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Return
        End If

        Dim Sprd = Sv

        For Each Row As DataRow In rs.Rows

            Dim ProName As String = Trim("" & Row("auth_promyung"))
            oldAuth(1) = Trim("" & Row("auth_auth"))
            If UCase(oldAuth(1)) = "YES" Then oldAuth(1) = "1"
            oldAuth(2) = Trim("" & Row("auth_select"))
            oldAuth(3) = Trim("" & Row("auth_insert"))
            oldAuth(4) = Trim("" & Row("auth_update"))
            oldAuth(5) = Trim("" & Row("auth_delete"))
            oldAuth(6) = Trim("" & Row("auth_print"))

            ' The sheet grows one row at a time as records are read, so its final count equals the
            ' number of entries.
            Sprd.RowCount = rpos + 1

            CellX(Sprd, rpos, "서식명칭").Value = ProName
            CellX(Sprd, rpos, "서식코드").Value = Trim("" & Row("auth_procode"))
            CellX(Sprd, rpos, "전체").Value = (oldAuth(1) = "1")
            CellX(Sprd, rpos, "조회").Value = (oldAuth(2) = "1")
            CellX(Sprd, rpos, "저장").Value = (oldAuth(3) = "1")
            CellX(Sprd, rpos, "삭제").Value = (oldAuth(5) = "1")
            CellX(Sprd, rpos, "인쇄").Value = (oldAuth(6) = "1")
            rpos += 1

        Next

        rs = Nothing


    End Sub
    ''' <summary>
    ''' Reads the 'C' kind entries of authnew for the given index and user; this uID parameter takes
    ''' the place of the property inside the method. With no entries, the grid is emptied and False
    ''' is returned. Otherwise existing rows are hidden, not removed, and the entries are appended
    ''' after them.
    ''' </summary>
    Public Function userProgramAuthRead(uIndex As String, uID As String) As Boolean
        Dim rs As DataTable = Nothing
        Dim nRec As userAuthRecord, row As Integer
        Dim sql As String = $" SELECT * FROM authnew 
    WHERE auth_index = '{SqlText(uIndex)}' 
    AND auth_user = '{SqlText(uID)}' 
    AND auth_gubun = 'C'
    ORDER BY auth_procode ASC "
        rs = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)
        If rs.Rows.Count = 0 Then
            rs = Nothing
            Sv.RowCount = 0
            Return False
        Else
            With Sv
                ' When this loop ends, row equals the old RowCount (0 for an empty grid), which is
                ' where the appended rows start. Because the older rows stay hidden, a later
                ' UsersSave treats them as removed forms unless the same code is visible again.
                For row = 0 To .RowCount - 1
                    .Rows(row).Visible = False
                Next
            End With
        End If

        For Each dRow As DataRow In rs.Rows

            nRec = uaReadFromRs(dRow)
            With Sv
                .RowCount += 1
                CellX(Sv, row, "서식명칭").Value = nRec.ProMyung
                CellX(Sv, row, "서식코드").Value = nRec.ProCode
                CellX(Sv, row, "전체").Value = (nRec.Auth = "1")
                CellX(Sv, row, "조회").Value = (nRec.Search = "1")
                CellX(Sv, row, "저장").Value = (nRec.Insert = "1")
                CellX(Sv, row, "삭제").Value = (nRec.Delete = "1")
                CellX(Sv, row, "인쇄").Value = (nRec.Printed = "1")
            End With
            row += 1
        Next
        rs = Nothing
        Return True
    End Function




    ''' <summary>
    ''' Converts one grid row into a userAuthRecord for the given user and sequence. Update is
    ''' always "0" because the grid has no column for it. For example, ticking only 전체 and 조회 gives
    ''' proAuth slots 1 to 6 of 1, 1, 0, 0, 0, 0.
    ''' </summary>
    Private Function spreadToType(ByVal Row As Integer, seq As Integer) As userAuthRecord
        spreadToType = Nothing
        uaRecordClear(spreadToType)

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

    ''' <summary>
    ''' Escapes a value with MySqlHelper.EscapeString and turns Nothing into "". The queries in this
    ''' class place its result inside single quotes.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(value, ""))
    End Function
End Class
