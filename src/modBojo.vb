' Manages per-user program permission rows. Rows are read from the authnew table into
' userAuthRecord values with their flags normalised to "0"/"1", written back with authTableInsert,
' and change entries are appended to authlog. authLogInsert seeds authlog from authnew exactly
' once, when authlog is still empty, dating each entry with the owner's member registration date.
' The rest are small UI helpers: pinning a window on top, wiring chart text boxes to a lookup on
' the wj table, and showing grouped rows in a FarPoint spread. Most queries run through
' My_SELECT/My_EXECUTE on the shared myCon connection with WSREC.DBDir as the database.
Imports System.Windows.Forms
Imports pelnodexModCommon

Module modBojo
    ''' <summary>
    ''' Shared user record; authLogTableUserInsert writes its ID into auth_inuser.
    ''' </summary>
    Public bUsrR As pelnodexVarSetup.clsVarSetup.userRecord

    ''' <summary>
    ''' One permission row. The six flags Auth, Search, Insert, Update, Delete and Printed are
    ''' copied into proAuth(1..6), and oldAuth is their concatenation, for example "110001". The log
    ''' reader fills Ymd, ProMyung2 and Gubun instead of Index and ProSeq.
    ''' </summary>
    Friend Structure userAuthRecord
        Dim Index As String
        Dim User As String
        Dim ProCode As String
        Dim ProMyung As String
        Dim ProMyung2 As String
        Dim ProSeq As String
        Dim Auth As String
        Dim Search As String
        Dim Insert As String
        Dim Update As String
        Dim Delete As String
        Dim Printed As String
        Dim Etc1 As String
        Dim Etc2 As String
        Dim Etc3 As String
        ''' <summary>
        ''' uaRecordClear sizes this to indices 0..6. Index 0 is left out of the flags so that the
        ''' flags sit at positions 1 to 6.
        ''' </summary>
        Dim proAuth() As String
        Dim newAuth As String
        Dim oldAuth As String
        Dim Ymd As String
        Dim Gubun As String
        Dim InUser As String
    End Structure


    ''' <summary>
    ''' The parameter types are those user32 expects: handles as IntPtr, the rest 32-bit.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' Appending "" turns Nothing into an empty string before escaping. Callers still wrap the
    ''' result in single quotes themselves.
    ''' </summary>
    Private Function SqlEscape(value As String) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value & "")
    End Function

    ''' <summary>
    ''' Copies every authnew row with index '1' into authlog as an "A" entry. Rows are ordered by
    ''' user, so the member date lookup runs once per change of user rather than once per row: rows
    ''' for u1, u1, u2 cause two userDateSeek calls.
    ''' </summary>
    Friend Sub authLogInsert()
        Dim uaR As userAuthRecord
        Dim dTable As DataTable
        Dim SQL As String = ""
        Dim lastUser As String = ""
        Dim lastDate2 As String = ""


        ' Once authlog holds any row, seeding is skipped, so repeated calls do not duplicate the
        ' log.
        If authLogExist() = True Then Exit Sub

        SQL = " SELECT * FROM authnew "
        SQL += " WHERE auth_index = '1' "
        SQL += " ORDER BY auth_user, auth_procode, auth_proseq DESC "
        dTable = modCommon.My_SELECT(myCon, SQL, WSREC.DBDir)
        If dTable.Rows.Count = 0 Then
            dTable = Nothing
            Exit Sub
        End If

        For Each dR As DataRow In dTable.Rows
            uaR = uaReadFromRs(dR)
            ' Both sides are trimmed because lastUser is stored trimmed, so padding differences in
            ' auth_user do not trigger a fresh lookup.
            If Trim(lastUser) <> Trim(uaR.User) Then
                lastDate2 = userDateSeek(uaR.User)
                lastUser = Trim(uaR.User)
            End If
            ' "A" goes both to inGubun (the auth_gubun column) and to gubun (the auth_type
            ' column). The non-empty lastDate2 selects the explicit-date branch of
            ' authLogTableInsert.
            authLogTableInsert(uaR, "A", lastDate2, "A")
        Next

        dTable = Nothing
    End Sub

    ''' <summary>
    ''' Only emptiness matters here, so LIMIT 10 keeps the fetch small.
    ''' </summary>
    Private Function authLogExist() As Boolean
        Dim SQL As String = " SELECT * FROM authlog "
        SQL += " LIMIT 10 "

        If My_SELECT(myCon, SQL, WSREC.DBDir).Rows.Count = 0 Then Return False Else Return True
    End Function
    ''' <summary>
    ''' Returns the member's trimmed user_indate. When the member is missing or the date is blank,
    ''' it returns today in yyyyMMddHHmmss form, whose time part is always "000000" because
    ''' Date.Today carries no time of day.
    ''' </summary>
    Private Function userDateSeek(uID As String) As String
        Dim SQL As String = " SELECT * FROM member "
        Dim dTable As DataTable
        SQL += " WHERE user_id = '" & SqlEscape(uID) & "' "
        dTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If dTable.Rows.Count = 0 Then Return Format(Date.Today(), "yyyyMMddHHmmss")
        ' Select() with no filter returns every row; if user_id is duplicated, only the first row
        ' is used.
        Dim dR() As DataRow = dTable.Select
        If Trim(dR(0)("user_indate") & "") = "" Then Return Format(Date.Today(), "yyyyMMddHHmmss")

        Return Trim(dR(0)("user_indate") & "")
    End Function

    ''' <summary>
    ''' True when an index-'1' authnew row exists for this user and program code. oldAuth receives
    ''' that row's six-character flag string, or "" when there is none, so callers can compare it
    ''' with a new flag string.
    ''' </summary>
    Public Function userAuthExist(uID As String, code As String, Optional ByRef oldAuth As String = "") As Boolean
        Dim SQL As String = " SELECT * FROM authnew "
        SQL += " WHERE auth_index = '1' "
        SQL += " AND auth_user = '" & SqlEscape(uID) & "' "
        SQL += " AND auth_procode = '" & SqlEscape(code) & "' "
        Dim dTable As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If dTable.Rows.Count = 0 Then
            oldAuth = ""
            Return False
        End If
        Dim uaR As userAuthRecord = uaReadFromRs(dTable.Select()(0))
        oldAuth = uaR.oldAuth
        Return True
    End Function

    ''' <summary>
    ''' Because only SWP_NOSIZE is passed, the 1x1 size is ignored but the 0,0 position is still
    ''' applied along with the topmost order. The return value is SetWindowPos's result, which is
    ''' nonzero on success.
    ''' </summary>
    Public Function FormToTop(ByVal hWnd As Long) As Long
        Const HWND_TOPMOST As Long = -1
        Const SWP_NOSIZE As Long = &H1
        FormToTop = SetWindowPos(New IntPtr(hWnd), New IntPtr(HWND_TOPMOST), 0, 0, 1, 1, CInt(SWP_NOSIZE))

    End Function

    ''' <summary>
    ''' Resets elements 1 to UBound to "0" and leaves element 0 as it is, matching the layout of
    ''' proAuth. The caller sees the change because the array itself is shared, even though the
    ''' reference is passed ByVal.
    ''' </summary>
    Sub progAuthClear(ByVal progAuth() As String)

        For i As Integer = 1 To UBound(progAuth)
            progAuth(i) = "0"
        Next i

    End Sub

    ''' <summary>
    ''' True as soon as any element from index 1 upward trims to "1". Element 0 is ignored, so an
    ''' array whose only element is 0 gives False.
    ''' </summary>
    Function progAuthChecked(ByVal progAuth() As String) As Boolean
        Dim ii As Integer
        Dim gChecked As Boolean = False
        For ii = 1 To UBound(progAuth)
            If Trim(progAuth(ii)) = "1" Then
                gChecked = True
                Exit For
            End If
        Next

        Return gChecked
    End Function

    ''' <summary>
    ''' Index defaults to "1", the value every authnew query here filters on. ProSeq receives the
    ''' text "0" through implicit conversion. ProMyung2 is not reset.
    ''' </summary>
    Sub uaRecordClear(ByRef uaR As userAuthRecord)
        uaR.Index = "1"
        uaR.User = ""
        uaR.ProCode = ""
        uaR.ProMyung = ""
        uaR.ProSeq = 0
        uaR.Auth = ""
        uaR.Search = ""
        uaR.Insert = ""
        uaR.Update = ""
        uaR.Delete = ""
        uaR.Printed = ""
        uaR.InUser = ""
        uaR.Etc1 = ""
        uaR.Etc2 = ""
        uaR.Etc3 = ""
        ' Each ReDim Preserve resizes proAuth to upper bound i, so after the loop it holds exactly
        ' indices 0..6 with 1..6 set to "0". On a fresh record, element 0 stays Nothing.
        For i As Integer = 1 To 6
            ReDim Preserve uaR.proAuth(i)
            uaR.proAuth(i) = "0"
        Next
        uaR.newAuth = ""
        uaR.oldAuth = ""
        uaR.Ymd = ""
        uaR.Gubun = ""
    End Sub

    ''' <summary>
    ''' Converts one authnew row. Auth accepts "YES" in any case or "1", while the other flags
    ''' accept only "1", and anything else becomes "0". For example, auth_auth "yes", auth_select
    ''' "1" and the rest blank give oldAuth "110000".
    ''' </summary>
    Public Function uaReadFromRs(dR As DataRow) As userAuthRecord
        Dim uaR As New userAuthRecord

        uaRecordClear(uaR)
        uaR.Index = Trim(dR("auth_index") & "")
        uaR.User = Trim(dR("auth_user") & "")
        uaR.ProCode = Trim(dR("auth_procode") & "")
        uaR.ProMyung = Trim(dR("auth_promyung") & "")
        ' Val takes the leading numeric part, so "12a" gives 12, which is then stored back as
        ' text.
        uaR.ProSeq = Val(dR("auth_proseq"))
        uaR.Auth = Trim(dR("auth_auth") & "")
        If UCase(uaR.Auth) = "YES" Or Trim(uaR.Auth) = "1" Then
            uaR.Auth = "1"
        Else
            uaR.Auth = "0"
        End If
        uaR.Search = Trim(dR("auth_select") & "")
        If Trim(uaR.Search) <> "1" Then uaR.Search = "0"
        uaR.Insert = Trim(dR("auth_insert") & "")
        If Trim(uaR.Insert) <> "1" Then uaR.Insert = "0"
        uaR.Update = Trim(dR("auth_update") & "")
        If Trim(uaR.Update) <> "1" Then uaR.Update = "0"
        uaR.Delete = Trim(dR("auth_delete") & "")
        If Trim(uaR.Delete) <> "1" Then uaR.Delete = "0"
        uaR.Printed = Trim(dR("auth_print") & "")
        If Trim(uaR.Printed) <> "1" Then uaR.Printed = "0"
        uaR.InUser = Trim(dR("auth_inuser") & "")
        uaR.Etc1 = Trim(dR("auth_etc1") & "")
        uaR.Etc2 = Trim(dR("auth_etc2") & "")
        uaR.Etc3 = Trim(dR("auth_etc3") & "")
        ' Clearing element 0 keeps Join at exactly six characters.
        uaR.proAuth(0) = ""
        uaR.proAuth(1) = uaR.Auth
        uaR.proAuth(2) = uaR.Search
        uaR.proAuth(3) = uaR.Insert
        uaR.proAuth(4) = uaR.Update
        uaR.proAuth(5) = uaR.Delete
        uaR.proAuth(6) = uaR.Printed
        uaR.oldAuth = Join(uaR.proAuth, "")

        Return uaR
    End Function

    ''' <summary>
    ''' Converts one authlog row. auth_pro goes into ProMyung and auth_promyung into ProMyung2, so
    ''' ProCode stays empty. Flag normalisation follows the same rules as uaReadFromRs.
    ''' </summary>
    Public Function ualReadFromRs(dR As DataRow) As userAuthRecord
        Dim ualR As New userAuthRecord

        uaRecordClear(ualR)
        ualR.Ymd = Trim(dR("auth_date") & "")
        ualR.User = Trim(dR("auth_user") & "")
        ualR.ProMyung = Trim(dR("auth_pro") & "")
        ualR.ProMyung2 = Trim(dR("auth_promyung") & "")
        ualR.Gubun = Trim(dR("auth_gubun") & "")

        ualR.Auth = Trim(dR("auth_auth") & "")
        If UCase(ualR.Auth) = "YES" Or Trim(ualR.Auth) = "1" Then
            ualR.Auth = "1"
        Else
            ualR.Auth = "0"
        End If
        ualR.Search = Trim(dR("auth_select") & "")
        If Trim(ualR.Search) <> "1" Then ualR.Search = "0"
        ualR.Insert = Trim(dR("auth_insert") & "")
        If Trim(ualR.Insert) <> "1" Then ualR.Insert = "0"
        ualR.Update = Trim(dR("auth_update") & "")
        If Trim(ualR.Update) <> "1" Then ualR.Update = "0"
        ualR.Delete = Trim(dR("auth_delete") & "")
        If Trim(ualR.Delete) <> "1" Then ualR.Delete = "0"
        ualR.Printed = Trim(dR("auth_print") & "")
        If Trim(ualR.Printed) <> "1" Then ualR.Printed = "0"
        ualR.InUser = Trim(dR("auth_inuser") & "")
        ualR.Etc1 = Trim(dR("auth_etc1") & "")
        ualR.Etc2 = Trim(dR("auth_etc2") & "")
        ualR.Etc3 = Trim(dR("auth_etc3") & "")

        ' Element 0 is not set here. It stays Nothing from uaRecordClear, which Join treats as
        ' empty, so oldAuth is still six characters.
        ualR.proAuth(1) = ualR.Auth
        ualR.proAuth(2) = ualR.Search
        ualR.proAuth(3) = ualR.Insert
        ualR.proAuth(4) = ualR.Update
        ualR.proAuth(5) = ualR.Delete
        ualR.proAuth(6) = ualR.Printed
        ualR.oldAuth = Join(ualR.proAuth, "")

        Return ualR
    End Function

    ''' <summary>
    ''' Deletes every row for this user, program code and gubun, then inserts one row carrying the
    ''' same gubun in auth_gubun, so one row per combination is left. REPLACE additionally
    ''' overwrites any row that shares a unique key with the new one. ProSeq goes in as an unquoted
    ''' number via Val.
    ''' </summary>
    Public Sub authTableInsert(uaR As userAuthRecord, Optional gubun As String = "")
        Dim SQL As String = " DELETE FROM authnew "
        SQL += " WHERE auth_user = '" & SqlEscape(uaR.User) & "' "
        SQL += " AND auth_procode = '" & SqlEscape(uaR.ProCode) & "'"
        SQL += " And auth_gubun = '" & SqlEscape(gubun) & "' "
        My_EXECUTE(myCon, SQL, WSREC.DBDir)

        SQL = " REPLACE INTO authnew "
        SQL += " ( auth_index, auth_user, auth_procode, auth_promyung, auth_gubun, auth_proseq, auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print, "
        SQL += " auth_inuser, auth_etc1, auth_etc2, auth_etc3) "
        SQL += " VALUES ( "
        SQL += " '" & SqlEscape(uaR.Index) & "', '" & SqlEscape(uaR.User) & "', '" & SqlEscape(uaR.ProCode) & "', '" & SqlEscape(uaR.ProMyung) & "', '" & SqlEscape(gubun) & "', " & Val(uaR.ProSeq) & ", '" & SqlEscape(uaR.Auth) & "', '" & SqlEscape(uaR.Search) & "', '" & SqlEscape(uaR.Insert) & "', "
        SQL += " '" & SqlEscape(uaR.Update) & "', '" & SqlEscape(uaR.Delete) & "', '" & SqlEscape(uaR.Printed) & "', '" & SqlEscape(uaR.InUser) & "','" & SqlEscape(uaR.Etc1) & "', '" & SqlEscape(uaR.Etc2) & "', '" & SqlEscape(uaR.Etc3) & "') "

        My_EXECUTE(myCon, SQL, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' inGubun is written to auth_gubun and gubun to auth_type. A non-blank inDate is stored as
    ''' auth_date. Otherwise the server time is formatted by DATE_FORMAT into the same 14-digit
    ''' yyyyMMddHHmmss layout that userDateSeek returns.
    ''' </summary>
    Public Sub authLogTableInsert(uaR As userAuthRecord, inGubun As String, Optional inDate As String = "", Optional gubun As String = "")
        Dim SQL As String

        If Trim(inDate) <> "" Then
            SQL = " REPLACE INTO authlog "
            SQL += " ( auth_date, auth_user, auth_pro, auth_promyung, auth_type, auth_proseq, auth_gubun, auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print, "
            SQL += " auth_inuser,  auth_etc1, auth_etc2, auth_etc3) "
            SQL += " VALUES ( "
            SQL += " '" & SqlEscape(inDate) & "', '" & SqlEscape(uaR.User) & "', '" & SqlEscape(uaR.ProCode) & "', '" & SqlEscape(uaR.ProMyung) & "', '" & SqlEscape(gubun) & "', " & Val(uaR.ProSeq) & ", '" & SqlEscape(inGubun) & "', '" & SqlEscape(uaR.Auth) & "', '" & SqlEscape(uaR.Search) & "', '" & SqlEscape(uaR.Insert) & "', '" & SqlEscape(uaR.Update) & "', '" & SqlEscape(uaR.Delete) & "', "
            SQL += " '" & SqlEscape(uaR.Printed) & "', '" & SqlEscape(uaR.InUser) & "', '" & SqlEscape(uaR.Etc1) & "', '" & SqlEscape(uaR.Etc2) & "', '" & SqlEscape(uaR.Etc3) & "' ) "
            My_EXECUTE(myCon, SQL, WSREC.DBDir)
        Else
            SQL = " REPLACE INTO authlog "
            SQL += " ( auth_date, auth_user, auth_pro, auth_promyung, auth_type, auth_proseq, auth_gubun, auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print, "
            SQL += " auth_inuser,  auth_etc1, auth_etc2, auth_etc3) "
            SQL += " VALUES ( "
            ' In this branch ProSeq is sent as quoted text instead of through Val.
            SQL += " DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '" & SqlEscape(uaR.User) & "', '" & SqlEscape(uaR.ProCode) & "', '" & SqlEscape(uaR.ProMyung) & "', '" & SqlEscape(gubun) & "', '" & SqlEscape(uaR.ProSeq) & "', '" & SqlEscape(inGubun) & "', '" & SqlEscape(uaR.Auth) & "', '" & SqlEscape(uaR.Search) & "', '" & SqlEscape(uaR.Insert) & "', '" & SqlEscape(uaR.Update) & "', '" & SqlEscape(uaR.Delete) & "', "
            SQL += " '" & SqlEscape(uaR.Printed) & "', '" & SqlEscape(uaR.InUser) & "', '" & SqlEscape(uaR.Etc1) & "', '" & SqlEscape(uaR.Etc2) & "', '" & SqlEscape(uaR.Etc3) & "') "
            My_EXECUTE(myCon, SQL, WSREC.DBDir)
        End If
    End Sub

    ''' <summary>
    ''' Logs a user-level entry with auth_type 'ID' and auth_gubun 'D': no program, all flags '0',
    ''' and the acting user taken from bUsrR.
    ''' </summary>
    Public Sub authLogTableUserInsert(user As String)
        Dim SQL As String
        SQL = " REPLACE INTO authlog "
        SQL += " ( auth_date, auth_user, auth_pro, auth_promyung, auth_type, auth_proseq, auth_gubun, auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print, "
        SQL += " auth_inuser,  auth_etc1, auth_etc2, auth_etc3) "
        SQL += " VALUES ( "
        SQL += " DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '" & SqlEscape(user) & "', '', '', 'ID', ' 0 ', 'D', '0', '0', '0', '0', '0', "
        SQL += " '0', '" & SqlEscape(bUsrR.ID) & "', '', '', '') "
        My_EXECUTE(myCon, SQL, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Returns False both when no member row matches and when the query throws, after passing the
    ''' SQL to ErrLog2, so callers cannot tell the two cases apart.
    ''' </summary>
    Public Function UserExist(tUser As String) As Boolean
        Dim SQL As String = ""
        Dim dTable As DataTable = Nothing
        Try
            SQL = " SELECT user_id FROM member "
            SQL += " WHERE user_id = '" & SqlEscape(tUser) & "' "
            dTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        Catch ex As Exception
            ErrLog2(SQL, True)
            Return False
        End Try

        If dTable.Rows.Count = 0 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Case-insensitive through UCase. It maps the codes A, U and D to display labels and returns
    ''' "" for any other code, including the 'ID' type.
    ''' </summary>
    Function authGubunNameSeek(Gubun As String) As String
        Select Case UCase(Gubun)
            Case "A"
                Return "추가"
            Case "U"
                Return "변경"
            Case "D"
                Return "삭제"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Builds a comma-separated list of quoted ward codes for a station in ascending order, shaped
    ''' like the items of an SQL IN list. Wards 3 and 1 give "'1', '3'", and a station with no rows
    ''' gives "".
    ''' </summary>
    Friend Function stationSeek(Station As String) As String
        Dim SQL As String
        Dim dTable As New DataTable
        Dim stringWard As String = ""

        SQL = "SELECT bsb_ward FROM bsbase "
        SQL += "WHERE bsb_index = '2' "
        SQL += "  AND bsb_station = '" & SqlEscape(Station) & "' "
        SQL += "ORDER BY bsb_ward ASC "
        dTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If dTable.Rows.Count > 0 Then
            stringWard = ""
            For i As Integer = 0 To dTable.Rows.Count - 1
                If Trim(stringWard) = "" Then
                    stringWard = "'" & Trim(dTable.Rows(i)("bsb_ward") & "") & "'"
                Else
                    stringWard += ", '" & Trim(dTable.Rows(i)("bsb_ward") & "") & "'"
                End If
            Next
        Else
            dTable = Nothing
            Return ""
        End If

        dTable = Nothing
        Return stringWard
    End Function
    ''' <summary>
    ''' Ensures the EMR tables exist in the "emr" database, plus one log table in "emrlog", then
    ''' adds the extra mrform columns.
    ''' </summary>
    Public Sub TableCreate_EMR()
        'mrbase, mrform, mrformsitem
        TableCreate(myCon, "", "emr", "mrbase")
        TableCreate(myCon, "", "emr", "mrfbase")
        TableCreate(myCon, "", "emr", "mrdic")
        TableCreate(myCon, "", "emr", "mrattr")
        TableCreate(myCon, "", "emr", "mrattrsitem")
        TableCreate(myCon, "", "emr", "mritem")
        TableCreate(myCon, "", "emr", "mritemsattr")
        TableCreate(myCon, "", "emr", "mrform")
        TableCreate(myCon, "", "emr", "mrformsitem")
        TableCreate(myCon, "", "emr", "mrformsitemsattr")

        TableCreate(myCon, "", "emr", "emrchartforms")
        TableCreate(myCon, "", "emrlog", "emrchartformslog")
        TableCreate(myCon, "", "emr", "emrchartscan")
        TableCreate(myCon, "", "emr", "emrimage")
        TableCreate(myCon, "", "emr", "mrso")
        TableCreate(myCon, "", "emr", "emrusersform")
        TableCreate(myCon, "", "emr", "emrfield")
        TableCreate(myCon, "", "emr", "emrfieldlist")
        Dim SQL As String
        ' Error suppression covers only the three ALTER statements, so a failing statement, such
        ' as one whose columns already exist on a rerun, does not stop the next. The third
        ' statement places mrf_form after mrf_xml, which the first statement adds.
        On Error Resume Next

        SQL = " ALTER TABLE mrform "
        SQL += " ADD mrf_xml TEXT AFTER mrf_file, "
        SQL += " ADD mrf_html TEXT AFTER mrf_file "
        My_EXECUTE(myCon, SQL, "emr")
        SQL = " ALTER TABLE mrform "
        SQL += " ADD mrf_tofit VARCHAR(100) DEFAULT '' AFTER mrf_username, "
        SQL += " ADD mrf_zoom INTEGER DEFAULT 0 AFTER mrf_username, "
        SQL += " ADD mrf_margin_top DOUBLE DEFAULT 0 AFTER mrf_username, "
        SQL += " ADD mrf_margin_right DOUBLE DEFAULT 0 AFTER mrf_username, "
        SQL += " ADD mrf_margin_left DOUBLE DEFAULT 0 AFTER mrf_username, "
        SQL += " ADD mrf_margin_bottom DOUBLE DEFAULT 0 AFTER mrf_username "
        My_EXECUTE(myCon, SQL, "emr")
        SQL = " ALTER TABLE mrform "
        SQL += " ADD mrf_form TEXT AFTER mrf_xml, "
        SQL += " ADD mrf_footer VARCHAR(255) DEFAULT '' AFTER mrf_username, "
        SQL += " ADD mrf_header VARCHAR(255) DEFAULT '' AFTER mrf_username, "
        SQL += " ADD mrf_orientation VARCHAR(20) DEFAULT '' AFTER mrf_username "
        My_EXECUTE(myCon, SQL, "emr")

        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' The first custom button clears the box, the second opens the search, and Enter resolves the
    ''' typed text. Calling this twice on the same box attaches each handler twice.
    ''' </summary>
    Friend Sub txtChartEvent_Set(txtChart As DevComponents.DotNetBar.Controls.TextBoxX)
        AddHandler txtChart.ButtonCustomClick, AddressOf txtChart_ButtonCustomClick
        AddHandler txtChart.ButtonCustom2Click, AddressOf txtChart_ButtonCustom2Click
        AddHandler txtChart.KeyDown, AddressOf txtChart_KeyDown
    End Sub

    Private Sub txtChart_ButtonCustomClick(sender As Object, e As EventArgs)
        sender.Text = ""
    End Sub

    ''' <summary>
    ''' Loads clsSeek from pelnodexSeek.dll and calls InjukSearch late-bound. Value is then read
    ''' back: its first eight characters become the code and the text from position 11 onward the
    ''' name, giving "code (name)". When the first eight characters are blank, the box is left
    ''' unchanged.
    ''' </summary>
    Private Sub InjukSearchShow(sender As Object, Optional Value As String = "")
        Dim clsP As Object
        Dim sPartCode As String
        Dim sPartName As String

        clsP = DllReflection("pelnodexSeek.dll", "clsSeek")
        clsP.InjukSearch(WSREC, myCon, "통합", Value)

        sPartCode = Mid(Value, 1, 8)
        If Trim(sPartCode) <> "" Then
            sPartName = Mid(Value, 11)
            sender.Text = sPartCode & " (" & sPartName & ")"
        End If
    End Sub

    Private Sub txtChart_ButtonCustom2Click(sender As Object, e As EventArgs)
        InjukSearchShow(sender)
    End Sub

    ''' <summary>
    ''' Uses the first eight characters. Numeric input is zero-padded and matched on wj_chart, so
    ''' "1234" becomes "00001234"; other text is matched on wj_suname. The box is filled only on a
    ''' single match. Since the filled text starts with the 8-digit chart, pressing Enter again
    ''' resolves the same record.
    ''' </summary>
    Private Sub txtChart_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Dim Chart As String = Trim(Microsoft.VisualBasic.Left(sender.Text, 8))
            Dim SQL As String = " SELECT wj_chart, wj_suname FROM wj"

            If IsNumeric(Chart) = True Then
                Chart = Format(Val(Chart), "00000000")
                SQL += " WHERE wj_chart = '" & Chart & "' "
            Else
                SQL += " WHERE wj_suname = '" & SqlEscape(Chart) & "' "
            End If
            Dim dTable As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
            Select Case dTable.Rows.Count
                Case 0
                    InjukSearchShow(sender)
                Case 1
                    sender.Text = Trim(dTable.Rows(0)("wj_chart")) & " (" & Trim(dTable.Rows(0)("wj_suname")) & ")"
                Case Else
                    InjukSearchShow(sender, "")
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Returns Nothing rather than an empty list when the computer table has no rows, so callers
    ''' must check for Nothing before iterating.
    ''' </summary>
    Friend Function ComputerSeek() As List(Of String)
        Dim LCompute As New List(Of String)
        Dim SQL As String
        SQL = " SELECT computer_name FROM computer "

        Dim dTable As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If dTable.Rows.Count = 0 Then
            Return Nothing
        End If

        For Each dR As DataRow In dTable.Rows
            LCompute.Add(dR("computer_name"))
        Next

        Return LCompute
    End Function

    ''' <summary>
    ''' Only tells the GC not to run clsObj's finalizer; it calls no Dispose method.
    ''' </summary>
    Public Sub objectDispose(clsObj As Object)
        GC.SuppressFinalize(clsObj)
    End Sub


    ''' <summary>
    ''' Walks upward from selectedRow in column nodeIndex to the nearest row holding a Boolean or
    ''' the text "True"/"False". It sets that cell to False and makes the rows of its 부서코드 group
    ''' visible through subItemChecked. Exceptions are swallowed, and layout is resumed in every
    ''' case.
    ''' </summary>
    Public Sub ShowCellSelectedText(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal selectedRow As Integer, ByVal selectedColumn As Integer, Optional ByVal nodeIndex As Integer = 0)
        Dim sheet As FarPoint.Win.Spread.SheetView = spread.ActiveSheet
        Dim pRow As Integer = -1

        Try
            spread.SuspendLayout()

            ' If row 0 is passed without a match, pRow stays -1 and only the active cell is reset.
            For i As Integer = selectedRow To 0 Step -1
                ' 셀의 데이터 가져오기
                Dim cellData As Object = sheet.Cells(i, nodeIndex).Value
                ' 데이터 처리
                If TypeOf cellData Is Boolean Then
                    pRow = i
                    Exit For
                ElseIf cellData IsNot Nothing Then
                    ' 문자열 처리, 예: True 또는 False로 변환하여 불린 값 얻기
                    If cellData.ToString().Equals("True", StringComparison.OrdinalIgnoreCase) OrElse cellData.ToString().Equals("False", StringComparison.OrdinalIgnoreCase) Then
                        pRow = i
                        Exit For
                    End If
                End If
            Next

            If pRow >= 0 Then
                sheet.Cells(pRow, nodeIndex).Value = False
                Dim sBuseo As String = ""
                sBuseo = sheet.Cells(pRow, sheet.Columns("부서코드").Index).Text
                If sBuseo <> "" Then
                    subItemChecked(spread, pRow, sBuseo, True)
                End If
            End If
            ' Restores the cell the user selected, since the group header cell was edited above
            ' it.
            sheet.SetActiveCell(selectedRow, selectedColumn)

        Catch ex As Exception
            ' 예외 처리
        Finally
            spread.ResumeLayout() ' 시트 업데이트 재개
        End Try

    End Sub
    ''' <summary>
    ''' Sets Visible to nChecked on each row from sRow downward, including sRow itself. It stops at
    ''' the first row whose trimmed 부서코드 differs from seekBu, compared case-insensitively, or at the
    ''' last non-empty data row. A group's rows must therefore be contiguous.
    ''' </summary>
    Private Sub subItemChecked(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal sRow As Integer, ByVal seekBu As String, ByVal nChecked As Boolean)
        Dim sheet As FarPoint.Win.Spread.SheetView = spread.ActiveSheet
        Dim sTRow As Integer = spread.ActiveSheet.GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data)

        spread.SuspendLayout() ' 시트 업데이트 일시 정지

        With sheet

            For i As Integer = sRow To sTRow
                If UCase(Trim(.Cells(i, .Columns("부서코드").Index).Text)) <> UCase(seekBu) Then Exit For

                .Rows(i).Visible = nChecked
            Next

        End With

        spread.ResumeLayout() ' 시트 업데이트 재개
    End Sub

End Module
