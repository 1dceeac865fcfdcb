Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon
Imports pelnodexVarSetup.clsVarSetup
Imports Xunit
Imports elveNix

''' <summary>
''' 사용자관리: each job run from clsBojo.ShowUser through the screen's own handlers, on users the
''' tests make (IDs UT_U*), then the rules the jobs rest on.
''' </summary>
Public Class UserTests
    Implements IDisposable

    Private ReadOnly _admin As userRecord
    Private ReadOnly _forms As New List(Of Form)

    ''' <summary>
    ''' xUnit makes a new instance for each test, so this constructor and Dispose wrap every test.
    ''' myCon is loaded, the administrator is signed in, and rows left by an earlier failed run are
    ''' removed.
    ''' </summary>
    Public Sub New()
        DbConLoad(True)
        host.Host.SignIn("ADMINISTRATOR", _admin)
        Clean()
    End Sub

    ''' <summary>Takes out the rows of the test users (UT_U*), before and after each test.</summary>
    Private Shared Sub Clean()
        ' The backslash escapes the underscore, MySQL's one-character wildcard, so only IDs
        ' beginning with the literal "UT_U" match. Each table the tests write user rows into is
        ' cleared, across the cs2002, emr and cs2002log databases.
        Exec("DELETE FROM cs2002.member WHERE user_id LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.authnew WHERE auth_user LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.authlog WHERE auth_user LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.ceruserauth WHERE cua_id LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.fixedformauth WHERE ffa_id LIKE 'UT\_U%'")
        Exec("DELETE FROM emr.emrusersform WHERE euf_user LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.employee WHERE emp_code LIKE 'UT\_U%'")
        ' Member change-log rows are picked by table name and key, so other tables' log rows stay.
        Exec("DELETE FROM cs2002log.cslog WHERE cl_table = 'member' AND cl_key LIKE 'UT\_U%'")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because each Close takes its form out of OpenForms while
        ' the loop runs.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Dialogs.Pump(50)
        ' Clean runs again after the forms are closed, so no test's users outlive the test.
        Clean()
    End Sub

#Region "helpers"
    Private Shared Sub Exec(sql As String, Optional param As Object = Nothing)
        ' Dapper binds the @names in the SQL to the like-named properties of param.
        Dapper.SqlMapper.Execute(myCon, sql, param)
    End Sub

    Private Shared Function Scalar(sql As String, Optional param As Object = Nothing) As Object
        ' Returns the first column of the first row, or Nothing when there is no row; CLng turns
        ' that Nothing into 0 for the count checks.
        Return Dapper.SqlMapper.ExecuteScalar(myCon, sql, param)
    End Function

    Private Shared Sub AddUser(id As String, Optional jungji As String = "99981231", Optional bu As String = "01")
        ' REPLACE overwrites a row with the same key, so a test can add an ID again. The name is
        ' "이" plus the ID, which later tests compare against, and the default stop day 99981231
        ' puts the user on the in-use list.
        Exec("REPLACE INTO cs2002.member (user_id, user_name, user_bu, user_jinchal, user_part, user_jungji, user_ymd) VALUES (@id, @name, @bu, '01', '0', @jungji, '20260101')",
             New With {.id = id, .name = "이" & id, .bu = bu, .jungji = jungji})
    End Sub

    ''' <summary>사용자관리 as the host opens it: clsBojo.ShowUser with the signed-in user's record.</summary>
    Private Function Open(Optional user As String = "ADMINISTRATOR") As frmUser
        ' Signs in as the given user, not only the administrator, so the screen opens with that
        ' user's rights, as the USER01 test relies on.
        Dim usr As userRecord
        host.Host.SignIn(user, usr)
        Call New clsBojo().ShowUser(usr)
        Dialogs.Pump(100)
        ' Last picks the screen just opened when an earlier one is still open.
        Return Application.OpenForms.OfType(Of frmUser)().Last()
    End Function

    ''' <summary>Runs one of the screen's event handlers as its control raises it.</summary>
    Private Shared Sub Raise(target As Object, handler As String, ParamArray args As Object())
        ' Handlers are found by name among public and non-public instance methods and called with
        ' the arguments the control would pass. An overloaded name would make GetMethod throw.
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Sub

    Private Shared Sub PressKey(frm As frmUser, handler As String, sender As Object, key As Keys)
        Raise(frm, handler, sender, New KeyEventArgs(key))
    End Sub

    ''' <summary>The user IDs of a list sheet (사용자ID is the first column of 아이디별 and the second of 부서별).</summary>
    Private Shared Function ListIds(sheet As FarPoint.Win.Spread.SheetView, Optional col As Integer = 0) As List(Of String)
        Dim ids As New List(Of String)
        For r = 0 To sheet.RowCount - 1
            ' The Text of every row is taken, hidden rows and blank header rows included, so an
            ' index in the returned list is the sheet's row index, as callers use it.
            ids.Add(sheet.Cells(r, col).Text)
        Next
        Return ids
    End Function

    ''' <summary>Row of a program on sheet 0 of the rights grid (프로그램별).</summary>
    Private Shared Function ProgramRow(frm As frmUser, name As String) As Integer
        Dim sv = frm.sprUserAuth.Sheets(0)
        For r = 0 To sv.RowCount - 1
            If sv.Cells(r, 0).Text = name Then Return r
        Next
        ' Returns -1 when the program is not listed; a caller indexing cells with it would fail
        ' there.
        Return -1
    End Function

    ''' <summary>Types an ID into 사용자 ID and presses Enter, as the operator opens a user.</summary>
    Private Shared Sub TypeUser(frm As frmUser, id As String)
        ' Enter in the ID box opens the typed user, or starts a new one when the ID has no row, as
        ' UT_U4 and UT_UE do.
        frm.txtUser.Text = id
        PressKey(frm, "txtUser_KeyDown", frm.txtUser, Keys.Enter)
        Dialogs.Pump(50)
    End Sub

    Private Shared Sub Save(frm As frmUser)
        ' Yes answers the save confirmation.
        Using d As New Dialogs(DialogResult.Yes)
            frm.cmdSave.PerformClick()
            Dialogs.Pump(50)
        End Using
    End Sub
#End Region

    <Fact>
    Public Sub ManagerPasswordUnlocksTheScreen()
        ' Opened as USER01 instead of the administrator, the screen keeps its tabs disabled until
        ' a manager password is given.
        Dim frm = Open("USER01")
        Assert.False(frm.XTabUser1.Enabled)
        Using d As New Dialogs(DialogResult.OK)
            frm.txtManagerPass.Text = "wrong"
            PressKey(frm, "txtManagerPass_KeyDown", frm.txtManagerPass, Keys.Enter)
            ' A wrong password shows a message and leaves the tabs disabled.
            Assert.Contains(d.Seen, Function(s) s.Contains("패스워드가 틀립니다"))
        End Using
        Assert.False(frm.XTabUser1.Enabled)

        ' The accepted password is WSREC.PassWord upper-cased. Enter then enables the tabs and
        ' fills the ID list.
        frm.txtManagerPass.Text = UCase(WSREC.PassWord)
        PressKey(frm, "txtManagerPass_KeyDown", frm.txtManagerPass, Keys.Enter)
        Assert.True(frm.XTabUser1.Enabled)
        Assert.Contains("USER01", ListIds(frm.sprUserList1.Sheets(0)))
    End Sub

    <Fact>
    Public Sub ListsUsersByIdInUseAndStoppedAndByDepartment()
        AddUser("UT_U1")
        ' A stop day in the past puts UT_U2 on the stopped sheet, 1, and keeps it off the in-use
        ' sheet, 0; UT_U1 is the other way round.
        AddUser("UT_U2", "20200101")
        Dim frm = Open()

        Assert.Contains("UT_U1", ListIds(frm.sprUserList1.Sheets(0)))
        Assert.DoesNotContain("UT_U2", ListIds(frm.sprUserList1.Sheets(0)))
        ' Raised as a click on sheet tab 1 before the stopped sheet is read.
        Raise(frm, "sprUserList_SheetTabClick", frm.sprUserList1, New FarPoint.Win.Spread.SheetTabClickEventArgs(1))
        Assert.Contains("UT_U2", ListIds(frm.sprUserList1.Sheets(1)))
        Assert.DoesNotContain("UT_U1", ListIds(frm.sprUserList1.Sheets(1)))

        ' 부서별: one check-box header row per department; its users start hidden and open on a click.
        frm.XTabUser2.SelectedTabPageIndex = 1
        Dialogs.Pump(50)
        Dim sv = frm.sprUserList2.ActiveSheet
        ' The user's row comes after its department header, so its index is above 0.
        Dim userRow = ListIds(sv, sv.Columns("사용자ID").Index).IndexOf("UT_U1")
        Assert.True(userRow > 0)
        Assert.False(sv.Rows(userRow).Visible)
        Dim header = userRow
        ' Header rows leave 사용자ID blank, so walking up to the first blank cell finds the user's
        ' department header.
        While sv.Cells(header, sv.Columns("사용자ID").Index).Text <> "" : header -= 1 : End While
        Assert.Equal("01", sv.Cells(header, sv.Columns("부서코드").Index).Text)
        ' An unchecked header box shows its users; the search test below checks the box to fold
        ' them again.
        sv.Cells(header, 0).Value = False
        Raise(frm, "sprUserList_ButtonClicked", frm.sprUserList2, New FarPoint.Win.Spread.EditorNotifyEventArgs(frm.sprUserList2, Nothing, header, 0))
        Assert.True(sv.Rows(userRow).Visible)
    End Sub

    <Fact>
    Public Sub SortsTheListAndSearchesTheDepartmentList()
        AddUser("UT_UD1")
        AddUser("UT_UD2")
        Dim frm = Open()
        ' Row -1 makes the click a column header click on column 0. After the second click the IDs
        ' are in descending order, compared here in ordinal order.
        Dim header = New FarPoint.Win.Spread.CellClickEventArgs(frm.sprUserList1, -1, 0, 0, 0, MouseButtons.Left, True, False)
        Raise(frm, "sprUserList1_CellClick", frm.sprUserList1, header)
        Raise(frm, "sprUserList1_CellClick", frm.sprUserList1, header)
        Dim ids = ListIds(frm.sprUserList1.Sheets(0))
        Assert.Equal(ids.OrderByDescending(Function(x) x, StringComparer.Ordinal).ToList(), ids)

        frm.XTabUser2.SelectedTabPageIndex = 1
        Dim sv = frm.sprUserList2.ActiveSheet
        Dim idCol = sv.Columns("사용자ID").Index
        ' The right click on the ID column header of the department list goes through
        ' sprUserList1's handler with sprUserList2 as sender, and it opens the search box.
        Raise(frm, "sprUserList1_CellClick", frm.sprUserList2, New FarPoint.Win.Spread.CellClickEventArgs(frm.sprUserList2, -1, idCol, 0, 0, MouseButtons.Right, True, False))
        Dim box = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = "frmSprSearch")
        ' txtSearch is a private field of frmSprSearch, reached by reflection.
        CType(box.GetType().GetField("txtSearch", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box), TextBox).Text = "UT_UD2"
        Raise(box, "FindNext", Nothing, EventArgs.Empty)
        Dim row = ListIds(sv, idCol).IndexOf("UT_UD2")
        ' FindNext makes the found row active and shows it, even inside a folded group.
        Assert.Equal(row, sv.ActiveRowIndex)
        Assert.True(sv.Rows(row).Visible)

        ' The group the search opened folds again from its header.
        Dim head = row
        While sv.Cells(head, idCol).Text <> "" : head -= 1 : End While
        Assert.Equal("01", sv.Cells(head, sv.Columns("부서코드").Index).Text)
        sv.Cells(head, 0).Value = True
        Raise(frm, "sprUserList_ButtonClicked", frm.sprUserList2, New FarPoint.Win.Spread.EditorNotifyEventArgs(frm.sprUserList2, Nothing, head, 0))
        Assert.False(sv.Rows(row).Visible)
    End Sub

    <Fact>
    Public Sub DepartmentChoiceFillsSubDepartments()
        Dim frm = Open()
        TypeUser(frm, "UT_UE")
        ' Choosing a department refills the sub-department list through its BindingSource.
        frm.cmbBuCode.SelectedValue = "01"
        Dim sebu = CType(frm.cmbSebuCode.DataSource, BindingSource).Cast(Of KeyValuePair(Of String, String)).Select(Function(x) x.Value).ToList()
        Assert.Contains("01 접수", sebu)
        Assert.Contains("02 수납", sebu)
        frm.cmbBuCode.SelectedValue = "11"
        sebu = CType(frm.cmbSebuCode.DataSource, BindingSource).Cast(Of KeyValuePair(Of String, String)).Select(Function(x) x.Value).ToList()
        ' Department 11 lists its wards, with a whole-ward entry beside the single wards.
        Assert.Contains("00  전 병동", sebu)
        Assert.Contains("01 1병동", sebu)
        Assert.Equal(3, CType(frm.cmbJikgub.DataSource, BindingSource).Count)
    End Sub

    <Fact>
    Public Sub DrawnSignatureIsSavedWithTheUser()
        AddUser("UT_UF")
        Dim frm = Open()
        TypeUser(frm, "UT_UF")
        ' The first move, with no button, sets the start point. The second, with the left button,
        ' draws to (60, 60), which gives imgSign an image.
        Raise(frm, "imgSign_MouseMove", frm.imgSign, New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
        Raise(frm, "imgSign_MouseMove", frm.imgSign, New MouseEventArgs(MouseButtons.Left, 0, 60, 60, 0))
        Assert.NotNull(frm.imgSign.Image)
        Save(frm)
        ' The drawn signature is stored in user_sign.
        Assert.True(CLng(Scalar("SELECT LENGTH(user_sign) FROM cs2002.member WHERE user_id = 'UT_UF'")) > 0)

        ' After clearing, reopening the user shows the image again, read back from user_sign.
        frm.cmdSignClear.PerformClick()
        TypeUser(frm, "UT_UF")
        Assert.NotNull(frm.imgSign.Image)
    End Sub

    <Fact>
    Public Sub OpensAUserByTypedIdAndByDoubleClick()
        AddUser("UT_U3")
        ' auth_select '1' on program A002 shows as a check in column 2 of the 수납 row.
        Exec("REPLACE INTO cs2002.authnew (auth_index, auth_user, auth_procode, auth_promyung, auth_proseq, auth_auth, auth_select, auth_gubun) VALUES ('1', 'UT_U3', 'A002', '수납', 1, '0', '1', 'A')")
        Dim frm = Open()

        TypeUser(frm, "UT_U3")
        Assert.Equal("이UT_U3", frm.txtName.Text)
        Assert.Equal("01", frm.cmbBuCode.SelectedValue)
        Dim r = ProgramRow(frm, "수납")
        Assert.True(frm.sprUserAuth.Sheets(0).Cells(r, 2).Value = True)
        ' For an existing user cmdChange is enabled, whereas a new ID enables txtPass instead.
        Assert.True(frm.cmdChange.Enabled)

        frm.cmdCancel.PerformClick()
        Assert.Equal("", frm.txtUser.Text)
        frm.XTabUser2.SelectedTabPageIndex = 1
        Dim sv = frm.sprUserList2.ActiveSheet
        Dim listRow = ListIds(sv, sv.Columns("사용자ID").Index).IndexOf("UT_U3")
        ' A double-click on the user's row in the department list opens the user the same way
        ' typing the ID does.
        Raise(frm, "sprUserList_CellDoubleClick", frm.sprUserList2, New FarPoint.Win.Spread.CellClickEventArgs(frm.sprUserList2, listRow, 1, 0, 0, MouseButtons.Left, False, False))
        Assert.Equal("이UT_U3", frm.txtName.Text)
    End Sub

    <Fact>
    Public Sub SavesANewUserWithAllKindsOfRightsAndReadsThemBack()
        Dim frm = Open()
        TypeUser(frm, "UT_U4")
        ' A new ID enables txtPass for its first password.
        Assert.True(frm.txtPass.Enabled)
        frm.txtPass.Text = "Secret12!"
        frm.txtName.Text = "김저장"
        frm.cmbBuCode.SelectedValue = "01"
        frm.cmbSebuCode.SelectedValue = "01"
        frm.XTabUser1.SelectedTabPageIndex = 1
        Dim r = ProgramRow(frm, "입원수속")
        ' Column 1 is the all-rights box, and CheckEvent is raised as the grid would raise it on
        ' the check. After the save all six flags are stored as set.
        frm.sprUserAuth.Sheets(0).Cells(r, 1).Value = True
        Raise(frm, "CheckEvent", r, 1)
        ' Certificate form C01 and common form A1 are added to their lists for the same save.
        frm.User제증명관리1.InsertRow("C01", "진단서")
        frm.User공통서식관리1.InserRow("A1", "낙상위험도평가")
        Save(frm)

        ' user_pass holds the SHA-256 hex of the typed password, as Hash computes it.
        Assert.Equal(Hash("Secret12!"), Scalar("SELECT user_pass FROM cs2002.member WHERE user_id = 'UT_U4'"))
        ' The program 입원수속 is stored under code A101, its six flags joined into one string.
        Assert.Equal("111111", Scalar("SELECT CONCAT(auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print) FROM cs2002.authnew WHERE auth_index = '1' AND auth_user = 'UT_U4' AND auth_procode = 'A101' AND auth_gubun = 'A'"))
        Assert.Equal("A", Scalar("SELECT auth_gubun FROM cs2002.authlog WHERE auth_user = 'UT_U4' AND auth_pro = 'A101' AND auth_type = 'A'"))
        ' cua_dc "0" marks the certificate right as given; after the withdrawal below it turns to
        ' "1".
        Assert.Equal("0", Scalar("SELECT cua_dc FROM cs2002.ceruserauth WHERE cua_id = 'UT_U4' AND cua_form = 'C01'"))
        Assert.Equal("0", Scalar("SELECT ffa_dc FROM cs2002.fixedformauth WHERE ffa_id = 'UT_U4' AND ffa_formcode = 'A1'"))

        ' Reading the user back refills the name, rights and forms from the stored rows.
        TypeUser(frm, "UT_U4")
        Assert.Equal("김저장", frm.txtName.Text)
        Assert.True(frm.sprUserAuth.Sheets(0).Cells(ProgramRow(frm, "입원수속"), 1).Value = True)
        Assert.Equal("A1", frm.User공통서식관리1.sprList.ActiveSheet.Cells(0, 1).Text)

        ' 사용자관리 granted, changed and taken away is logged as add, change and delete.
        Dim setRow = Sub(flags As Boolean())
                         TypeUser(frm, "UT_U4")
                         Dim row = ProgramRow(frm, "사용자관리")
                         For c = 0 To 5
                             frm.sprUserAuth.Sheets(0).Cells(row, c + 1).Value = flags(c)
                         Next
                         Save(frm)
                     End Sub
        setRow({False, True, False, False, False, False})
        setRow({False, True, True, False, False, False})
        setRow({False, False, False, False, False, False})
        Dim kinds = Dapper.SqlMapper.Query(Of String)(myCon, "SELECT auth_gubun FROM cs2002.authlog WHERE auth_user = 'UT_U4' AND auth_pro = 'B001' ORDER BY auth_auto").ToList()
        ' Granting select only logs A, adding insert logs U and clearing all logs D. The last
        ' round leaves no authnew row for B001.
        Assert.Equal({"A", "U", "D"}, kinds)
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_user = 'UT_U4' AND auth_procode = 'B001'")))

        ' A certificate form taken off the list is withdrawn on save.
        TypeUser(frm, "UT_U4")
        ' Hiding the row is how a form is taken off the list.
        frm.User제증명관리1.sprList.ActiveSheet.Rows(0).Visible = False
        Save(frm)
        ' The save sets cua_dc to "1", drops the C rights from authnew and logs a D.
        Assert.Equal("1", Scalar("SELECT cua_dc FROM cs2002.ceruserauth WHERE cua_id = 'UT_U4' AND cua_form = 'C01'"))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_user = 'UT_U4' AND auth_gubun = 'C'")))
        Assert.Equal("D", Scalar("SELECT auth_gubun FROM cs2002.authlog WHERE auth_user = 'UT_U4' AND auth_type = 'C' ORDER BY auth_auto DESC LIMIT 1"))
    End Sub

    <Fact>
    Public Sub CertificateFileFillsIdAndDnThatSaveStores()
        AddUser("UT_UK")
        Dim frm = Open()
        TypeUser(frm, "UT_UK")
        ' tests/UT_UCERT.der: a DER certificate made once with openssl (serial 1A2B3C4D).
        Dim der = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "tests", "UT_UCERT.der")
        ' Only the dialog titled 인증서 가져오기 gets the file name; other dialogs are just answered OK.
        Using d As New Dialogs(DialogResult.OK) With {.OnDialog = Sub(f) If f.Text = "인증서 가져오기" Then Dialogs.TypeFileName(f, der)}
            frm.cmdCert.PerformClick()
        End Using
        ' The certificate's serial number fills txtCertId and its subject fills txtCertDN; Save
        ' stores both.
        Assert.Equal("1A2B3C4D", frm.txtCertId.Text)
        Assert.Equal("CN=UT_UCERT, O=elveNix", frm.txtCertDN.Text)
        Save(frm)
        Assert.Equal("1A2B3C4D|CN=UT_UCERT, O=elveNix", Scalar("SELECT CONCAT(user_certid, '|', user_certdn) FROM cs2002.member WHERE user_id = 'UT_UK'"))

        Dim text = IO.Path.Combine(IO.Path.GetTempPath(), "UT_UK.der")
        ' A plain text file given a .der name is refused with the read-error message.
        IO.File.WriteAllText(text, "not a certificate")
        Try
            Using d As New Dialogs(DialogResult.OK) With {.OnDialog = Sub(f) If f.Text = "인증서 가져오기" Then Dialogs.TypeFileName(f, text)}
                frm.cmdCert.PerformClick()
                Assert.Contains(d.Seen, Function(x) x.Contains("인증서를 읽을 수 없습니다"))
            End Using
        Finally
            IO.File.Delete(text)
        End Try
    End Sub

    <Fact>
    Public Sub AddsEmrFormsFromTheCatalogueAndSavesThemInOrder()
        AddUser("UT_UC")
        ' The user starts with M002 at sequence 1, so a form added from the catalogue comes
        ' second.
        Exec("REPLACE INTO emr.emrusersform (euf_user, euf_seq, euf_mrfcode, euf_mrfname) VALUES ('UT_UC', 1, 'M002', '경과기록지')")
        Dim frm = Open()
        TypeUser(frm, "UT_UC")
        frm.XTabUser1.SelectedTabPageIndex = 1
        frm.XTabUser3.SelectedTabPageIndex = 1
        Dialogs.Pump(50)
        ' Choosing these two tab pages moves the list tab XTabUser2 to its 서식관리 page.
        Assert.Equal("서식관리", frm.XTabUser2.SelectedTabPage.Text)

        Dim catalogue = frm.User서식조회1.sprForms
        Dim row = ListIds(catalogue.ActiveSheet, catalogue.ActiveSheet.Columns("서식코드").Index).IndexOf("M001")
        catalogue.ActiveSheet.SetActiveCell(row, 1)
        ' The double-click on M001 in the catalogue adds it to the user's list after M002.
        Raise(frm.User서식조회1, "sprForms_CellDoubleClick", catalogue, New FarPoint.Win.Spread.CellClickEventArgs(catalogue, row, 1, 0, 0, MouseButtons.Left, False, False))
        Save(frm)

        Dim forms = Dapper.SqlMapper.Query(Of String)(myCon, "SELECT euf_mrfcode FROM emr.emrusersform WHERE euf_user = 'UT_UC' ORDER BY euf_seq").ToList()
        Assert.Equal({"M002", "M001"}, forms)
        ' Saving also grants each listed form as an authnew right of kind E and logs it as an add.
        Assert.Equal("E", Scalar("SELECT auth_gubun FROM cs2002.authnew WHERE auth_index = '1' AND auth_user = 'UT_UC' AND auth_procode = 'M001'"))
        Assert.Equal("A", Scalar("SELECT auth_gubun FROM cs2002.authlog WHERE auth_user = 'UT_UC' AND auth_pro = 'M001' AND auth_type = 'E'"))
        ' An empty list leaves the user no form rights.
        elveNix.AuthNewRepository.authNewTableInsertE(New List(Of String), "UT_UC")
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_user = 'UT_UC' AND auth_gubun = 'E'")))
    End Sub

    <Fact>
    Public Sub DeletesAUserWithItsRights()
        AddUser("UT_U5")
        ' Two rights of two kinds, A and E, with the form also on the user's list.
        Exec("REPLACE INTO cs2002.authnew (auth_index, auth_user, auth_procode, auth_promyung, auth_auth, auth_gubun) VALUES ('1', 'UT_U5', 'A001', '접수', '1', 'A'), ('1', 'UT_U5', 'M001', '입원기록지', '1', 'E')")
        Exec("REPLACE INTO emr.emrusersform (euf_user, euf_seq, euf_mrfcode, euf_mrfname) VALUES ('UT_U5', 1, 'M001', '입원기록지')")
        Dim frm = Open()
        TypeUser(frm, "UT_U5")
        Using d As New Dialogs(DialogResult.Yes)
            ' Yes answers the delete confirmation.
            frm.cmdDel.PerformClick()
            Dialogs.Pump(50)
        End Using

        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.member WHERE user_id = 'UT_U5'")))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_user = 'UT_U5'")))
        ' Each right is logged once, under its own kind.
        Assert.Equal("A001", Scalar("SELECT GROUP_CONCAT(auth_pro) FROM cs2002.authlog WHERE auth_user = 'UT_U5' AND auth_gubun = 'D' AND auth_type = 'A'"))
        Assert.Equal("M001", Scalar("SELECT GROUP_CONCAT(auth_pro) FROM cs2002.authlog WHERE auth_user = 'UT_U5' AND auth_gubun = 'D' AND auth_type = 'E'"))
        ' A log row of type ID records the deleted account together with the user who deleted it,
        ' the administrator.
        Assert.Equal("ADMINISTRATOR", Scalar("SELECT auth_inuser FROM cs2002.authlog WHERE auth_user = 'UT_U5' AND auth_type = 'ID'"))
    End Sub

    <Fact>
    Public Sub HeaderButtonsReorderFormsAndApplyDefaults()
        AddUser("UT_UG")
        Exec("REPLACE INTO emr.emrusersform (euf_user, euf_seq, euf_mrfcode, euf_mrfname) VALUES ('UT_UG', 1, 'M001', '입원기록지'), ('UT_UG', 2, 'M002', '경과기록지')")
        Dim frm = Open()
        TypeUser(frm, "UT_UG")
        frm.XTabUser1.SelectedTabPageIndex = 1
        frm.XTabUser3.SelectedTabPageIndex = 1
        Dim forms = frm.User서식1.sprList.ActiveSheet
        ' Row 1, M002, is made active before ↑ is pressed.
        forms.SetActiveCell(1, 0)
        Dim up = frm.XTabUser3.CustomHeaderButtons.Cast(Of DevExpress.XtraTab.Buttons.CustomHeaderButton)().First(Function(b) b.Caption = "↑")
        Raise(frm, "XTabUser3_CustoxtmHeaderButtonClick", frm.XTabUser3, New DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs(up))
        ' ↑ moves the active form up one row.
        Assert.Equal("M002", forms.Cells(0, 1).Text)
        Assert.Equal("M001", forms.Cells(1, 1).Text)
        ' × takes the selected form off the tab's grid.
        forms.SetActiveCell(0, 0)
        Dim del = frm.XTabUser3.CustomHeaderButtons.Cast(Of DevExpress.XtraTab.Buttons.CustomHeaderButton)().First(Function(b) b.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)
        Raise(frm, "XTabUser3_CustoxtmHeaderButtonClick", frm.XTabUser3, New DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs(del))
        Assert.Equal(1, forms.RowCount)
        Assert.Equal("M001", forms.Cells(0, 1).Text)

        ' 기본권한적용 on 일반권한 puts the department's defaults (db/11_user.sql: 원무과 접수 전체, 수납 조회+인쇄) in the grid.
        frm.XTabUser3.SelectedTabPageIndex = 0
        ' The defaults follow cmbBuCode, so the department is chosen before the button is pressed.
        frm.cmbBuCode.SelectedValue = "01"
        Dim apply = frm.XTabUser3.CustomHeaderButtons.Cast(Of DevExpress.XtraTab.Buttons.CustomHeaderButton)().First(Function(b) b.Caption = "기본권한적용")
        Raise(frm, "XTabUser3_CustoxtmHeaderButtonClick", frm.XTabUser3, New DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs(apply))
        Assert.True(frm.sprUserAuth.Sheets(0).Cells(ProgramRow(frm, "접수"), 1).Value = True)
        ' Column 1 is the all-rights box and column 6 the print box, matching the six-flag order
        ' of authnew.
        Assert.True(frm.sprUserAuth.Sheets(0).Cells(ProgramRow(frm, "수납"), 6).Value = True)

        ' 전체기본권한적용 asks for a user first.
        frm.cmdCancel.PerformClick()
        ' Pressed with no user open after cmdCancel, this first header button of XTabUser1 only
        ' shows the message asking for a user.
        Dim applyAll = frm.XTabUser1.CustomHeaderButtons.Cast(Of DevExpress.XtraTab.Buttons.CustomHeaderButton)().First()
        Using d As New Dialogs(DialogResult.OK)
            Raise(frm, "XTabUser1_CustomHeaderButtonClick", frm.XTabUser1, New DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs(applyAll))
            Assert.Contains(d.Seen, Function(s) s.Contains("사용자를 선택해주세요"))
        End Using
    End Sub

    <Fact>
    Public Sub DepartmentDefaultsAreSavedByTheBaseRightsWindow()
        ' Department defaults live in authnew under auth_index '0', with the department code in
        ' auth_user, apart from a user's rows under auth_index '1'. Department 11's defaults are
        ' cleared before and after, since Clean does not touch them.
        Exec("DELETE FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11'")
        Dim base As New frmUserBase
        base.Show()
        ' FindString picks the first item starting with "11".
        base.cmbBu.SelectedIndex = base.cmbBu.FindString("11")
        Dim row = base.grdProgram.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "입원수속")
        ' The colAll cell on 입원수속's row saves as six set flags for A101.
        row.Cells(base.colAll.Index).Value = True
        base.User제증명관리1.InsertRow("C01", "진단서")
        Using d As New Dialogs(DialogResult.Yes)
            base.btnSave.PerformClick()
        End Using
        Assert.Equal("111111", Scalar("SELECT CONCAT(auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print) FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11' AND auth_procode = 'A101' AND auth_gubun = 'A'"))
        ' The certificate form is saved as a C right of the department.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11' AND auth_procode = 'C01' AND auth_gubun = 'C'")))
        base.Close()
        Exec("DELETE FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11'")
    End Sub

    <Fact>
    Public Sub BatchRightsAreGrantedAndWithdrawnForCheckedUsers()
        AddUser("UT_UH1")
        AddUser("UT_UH2")
        Dim frm = Open()
        Dim granted As Long
        ' 기타 ▸ 권한일괄: two certificate forms granted to the two checked users, then withdrawn.
        Using d As New Dialogs(DialogResult.Yes) With {.OnDialog = Sub(f)
                                                                       Dim batch = TryCast(f, frmUserBatchAuth)
                                                                       If batch Is Nothing Then Return
                                                                       For Each r As DataGridViewRow In batch.grdUsers.Rows
                                                                           If CStr(r.Cells(1).Value).StartsWith("UT_UH") Then r.Cells(0).Value = True
                                                                       Next
                                                                       batch.tabAuth.SelectedTab = batch.Tab제증명권한
                                                                       batch.User제증명관리1.InsertRow("C01", "진단서")
                                                                       batch.User제증명관리1.InsertRow("C02", "소견서")
                                                                       ' The inner Dialogs answers Yes to the grant and
                                                                       ' revoke confirmations.
                                                                       Using New Dialogs(DialogResult.Yes)
                                                                           batch.btnGrant.PerformClick()
                                                                           ' Counted between grant and revoke, because the
                                                                           ' revoke below leaves none.
                                                                           granted = CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_user LIKE 'UT\_UH%' AND auth_gubun = 'C'"))
                                                                           batch.btnRevoke.PerformClick()
                                                                       End Using
                                                                   End Sub}
            Raise(frm, "mnuButtonClick", frm.mnuButton2, EventArgs.Empty)
        End Using
        ' Two users times two forms give 4 rights.
        Assert.Equal(4L, granted)
        ' Revoking sets cua_dc to "1" on every certificate row of the two users.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.ceruserauth WHERE cua_id LIKE 'UT\_UH%' AND cua_dc <> '1'")))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_user LIKE 'UT\_UH%'")))
        ' Each revoked right is logged as a D of type C, one row per user and form.
        Assert.Equal("UT_UH1 C01,UT_UH1 C02,UT_UH2 C01,UT_UH2 C02", Scalar("SELECT GROUP_CONCAT(CONCAT(auth_user, ' ', auth_pro) ORDER BY auth_user, auth_pro) FROM cs2002.authlog WHERE auth_user LIKE 'UT\_UH%' AND auth_gubun = 'D' AND auth_type = 'C'"))
    End Sub

    <Fact>
    Public Sub KitaMenuOpensItsWindows()
        AddUser("UT_U7")
        ' One add log row, with gubun A, for the history window to show.
        Exec("INSERT INTO cs2002.authlog (auth_date, auth_user, auth_pro, auth_promyung, auth_type, auth_gubun) VALUES ('20260102030405', 'UT_U7', 'A001', '접수', 'A', 'A')")
        Dim frm = Open()
        TypeUser(frm, "UT_U7")

        Dim seen As New List(Of String)
        ' Cancel closes each modal window as it opens, after OnDialog records its Name, so the
        ' three windows are seen in the order of the buttons.
        Using d As New Dialogs(DialogResult.Cancel) With {.OnDialog = Sub(f) seen.Add(f.Name)}
            Raise(frm, "mnuButtonClick", frm.mnuButton1, EventArgs.Empty)
            Raise(frm, "mnuButtonClick", frm.mnuButton2, EventArgs.Empty)
            Raise(frm, "mnuButtonClick", frm.mnuButton5, EventArgs.Empty)
        End Using
        Assert.Equal({"frmUserBase", "frmUserBatchAuth", "frmEmployee"}, seen)

        ' The history window opens without blocking, so it is found among the open forms. Its
        ' first row shows program A001 and the add as 추가.
        Raise(frm, "mnuButtonClick", frm.mnuButton4, EventArgs.Empty)
        Dim hist = Application.OpenForms.OfType(Of frmUserAuthHistory)().Single()
        Assert.Equal("A001", hist.grdList.Rows(0).Cells(2).Value)
        Assert.Equal("추가", hist.grdList.Rows(0).Cells(4).Value)

        Raise(frm, "btn비밀번호변경이력_Click", frm.btn비밀번호변경이력, EventArgs.Empty)
        Assert.Single(Application.OpenForms.OfType(Of frmPwdChgHis)())

        ' The other modules' windows (stand-ins in stubs/), reached by file name.
        Raise(frm, "mnuButtonClick", frm.mnuButton3, EventArgs.Empty)
        Raise(frm, "mnuButtonClick", frm.btnLoginAccList, EventArgs.Empty)
        Raise(frm, "btnProgramLog_Click", frm.btnProgramLog, EventArgs.Empty)
        Raise(frm, "btnDestruction_Click", frm.btnDestruction, EventArgs.Empty)
        Raise(frm, "btnFixedFormAuth_Click", frm.btnFixedFormAuth, EventArgs.Empty)
        Raise(frm, "cmdButton_Click", frm.cmdCertMng, EventArgs.Empty)
        Dim titles = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Text).ToList()
        ' Titles are matched by their start; the login-record window's title adds the opened
        ' user's ID.
        For Each t In {"로그인기록 - UT_U7", "개인정보접속기록", "프로그램 사용기록", "의무기록 파기대상", "공통서식 권한", "사용자 인증서 관리"}
            Assert.Contains(titles, Function(x) x.StartsWith(t))
        Next
    End Sub

    <Fact>
    Public Sub PasswordResetIsHashedAndLoggedForTheHistory()
        AddUser("UT_U8")
        Dim frm = Open()
        TypeUser(frm, "UT_U8")
        Using d As New Dialogs(DialogResult.OK) With {.OnDialog = Sub(f)
                                                                      Dim pc = TryCast(f, frmPassChange)
                                                                      If pc Is Nothing Then Return
                                                                      pc.txtNew.Text = "Reset123!"
                                                                      pc.txtConfirm.Text = "Reset123!"
                                                                      pc.btnOk.PerformClick()
                                                                  End Sub}
            ' The value in txtPass when cmdChange runs is kept as user_prevpass.
            frm.txtPass.Text = "old-hash"
            frm.cmdChange.PerformClick()
        End Using
        ' The new password is stored hashed, and a PasswordInit log row is written.
        Assert.Equal(Hash("Reset123!"), Scalar("SELECT user_pass FROM cs2002.member WHERE user_id = 'UT_U8'"))
        Assert.Equal("old-hash", Scalar("SELECT user_prevpass FROM cs2002.member WHERE user_id = 'UT_U8'"))
        Assert.Contains(MemberLogRepository.GetChangeAndInitLogs(), Function(l) l.Id = "UT_U8" AndAlso l.Loggubun = "PasswordInit")
    End Sub

    <Fact>
    Public Sub EmployeeRegisterAddsTheSelectedUser()
        AddUser("UT_U9")
        Dim frm = Open()
        TypeUser(frm, "UT_U9")
        Using d As New Dialogs(DialogResult.Cancel) With {.OnDialog = Sub(f)
                                                                          Dim emp = TryCast(f, frmEmployee)
                                                                          If emp Is Nothing Then Return
                                                                          ' New and Save in the employee window register the
                                                                          ' user opened on the screen, with its ID as both the
                                                                          ' code and the user ID.
                                                                          emp.btnNew.PerformClick()
                                                                          emp.btnSave.PerformClick()
                                                                      End Sub}
            Raise(frm, "mnuButtonClick", frm.mnuButton5, EventArgs.Empty)
        End Using
        Assert.Equal("31", Scalar("SELECT emp_bcode FROM cs2002.employee WHERE emp_code = 'UT_U9' AND emp_userid = 'UT_U9' AND emp_name = '이UT_U9'"))
    End Sub

    ' ---- rules ----

    Private Shared Function Hash(text As String) As String
        ' Lower-case hex of the SHA-256 of the UTF-8 bytes: 32 bytes give 64 characters.
        Using h = Security.Cryptography.SHA256.Create()
            Return String.Concat(h.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

    <Fact>
    Public Sub PasswordRulesAndHashing()
        ' The cases bracket the rule. Four characters fail though all three kinds are there; at
        ' eight characters, letters and digits fail and a symbol passes; at eleven, letters alone
        ' fail and one digit passes.
        Assert.False(modUser.passwordValidate("ab1!"))
        Assert.False(modUser.passwordValidate("abcd1234"))
        Assert.True(modUser.passwordValidate("abc1234!"))
        Assert.False(modUser.passwordValidate("abcdefghijk"))
        Assert.True(modUser.passwordValidate("abcdefghij1"))
        ' SHA256 hashes the same way Hash does, and PLAIN leaves the text unchanged.
        Assert.Equal(Hash("pw"), modUser.passwordEncryption("SHA256", "pw"))
        Assert.Equal("pw", modUser.passwordEncryption("PLAIN", "pw"))
    End Sub

    <Fact>
    Public Sub OpenEndedNurseCountsOnlyThePeriodsDays()
        ' 처리자등록 writes open-ended rows (99981231); a dialysis-room nurse counts only Jan–Jun's 181 days.
        Exec("REPLACE INTO cs2002.employee (emp_code, emp_name, emp_bcode, emp_ymd, emp_eymd, emp_dc, emp_etc1) VALUES ('UT_UN', '이UT_UN', '20', '20260101', '99981231', '0', '1')")
        ' The employee row is open-ended, so the count is clipped to the period's end: January 31
        ' + February 28 + March 31 + April 30 + May 31 + June 30 = 181 days.
        Dim r As New HemoDialysisBaseRecord With {.Code = "UT_UN", .Symd = "20260101", .Eymd = "20260630"}
        Assert.True(EmployeeRepository.NurseIlsuCheck(r))
        Assert.Equal(181.0, r.Day)
        Assert.Equal(181.0, r.onlyDay)
    End Sub

    <Fact>
    Public Sub PermissionTabListShowsEachUsersStopDate()
        AddUser("UT_UL", "20991231")
        Dim frm = Open()
        TypeUser(frm, "UT_UL")
        frm.XTabUser1.SelectedTabPageIndex = 1
        frm.XTabUser3.SelectedTabPageIndex = 1
        frm.XTabUser2.SelectedTabPageIndex = 0
        Dim sv = frm.sprUserList1.ActiveSheet
        ' user_jungji is stored as eight digits and shown with hyphens in 중지일자.
        Assert.Equal("2099-12-31", sv.Cells(ListIds(sv).IndexOf("UT_UL"), sv.Columns("중지일자").Index).Text)
    End Sub

    <Fact>
    Public Sub DeleteKeyTakesTheSelectedDefaultFormsOff()
        Dim base As New frmUserBase
        base.Show()
        base.User제증명관리1.InsertRow("C01", "진단서")
        base.User제증명관리1.InsertRow("C02", "소견서")
        base.User제증명관리1.InsertRow("C03", "진료확인서")
        base.User공통서식관리1.InserRow("A1", "낙상위험도평가")
        base.User공통서식관리1.InserRow("A2", "욕창위험도평가")
        base.User공통서식관리1.InserRow("A3", "통증평가")
        ' Rows 0 and 2 selected, the active row on top: the Delete key takes both off (ReMove), row 1 stays.
        Dim delete = Sub(ctl As Object, spr As FarPoint.Win.Spread.FpSpread)
                         ' Row 0 is made active and rows 0 and 2 are selected, so the Delete key
                         ' has two rows to take off.
                         spr.ActiveSheet.SetActiveCell(0, 0)
                         spr.ActiveSheet.AddSelection(0, 0, 1, 1)
                         spr.ActiveSheet.AddSelection(2, 0, 1, 1)
                         Raise(ctl, "sprList_KeyDown", spr, New KeyEventArgs(Keys.Delete))
                     End Sub
        delete(base.User제증명관리1, base.User제증명관리1.sprList)
        ' Only C02, once row 1, is left, so both selected rows went, not just the active one.
        Assert.Equal({"C02"}, ListIds(base.User제증명관리1.sprList.ActiveSheet, 1))
        delete(base.User공통서식관리1, base.User공통서식관리1.sprList)
        ' The common-form list behaves the same way: only A2 is left.
        Assert.Equal({"A2"}, ListIds(base.User공통서식관리1.sprList.ActiveSheet, 1))
    End Sub

End Class
