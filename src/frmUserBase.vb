Imports pelnodexModCommon.modCommon

''' <summary>
''' 기본권한: a department's default rights (authnew auth_index '0', auth_user = department code),
''' which 사용자관리 applies to a new user of that department: general programs (gubun 'A') and,
''' through the rights controls, EMR forms 'E', certificates 'C' and common forms 'F'.
''' </summary>
Public Class frmUserBase
    ''' <summary>
    ''' Stays True while Load fills cmbBu, so the selection handler does nothing. It is cleared just
    ''' before SelectedIndex is set to 0, so that first selection runs BaseLoad.
    ''' </summary>
    Private _loading As Boolean = True

    Private ReadOnly Property BuCode As String
        Get
            ' An empty code means "no department". Both the selection handler and btnSave check
            ' for it before touching the database.
            If cmbBu.SelectedIndex < 0 Then Return ""
            ' Load builds each item as code, space, name, so the first two characters are the
            ' code: "05 name" gives "05".
            Return Strings.Left(cmbBu.Text, 2)
        End Get
    End Property

    Private Sub frmUserBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Removing a tab also turns off its control, because BaseLoad and btnSave test
        ' TabPages.Contains before loading or saving it. The certificates control has no such
        ' test.
        If WSREC.Setup153 <> "Y" Then tabAuth.TabPages.Remove(Tab서식권한)
        If Not WSREC.UseCommonForm Then tabAuth.TabPages.Remove(Tab공통서식권한)

        User서식1.mUsrR = modBojo.bUsrR
        User제증명관리1.mUsrR = modBojo.bUsrR
        User공통서식관리1.mUsrR = modBojo.bUsrR
        User서식조회1.Visible = False

        ' Only kt codes that start with '18' and do not end in '00' are departments. MID(kt_code,
        ' 3, 2) takes characters 3 and 4: "180501" gives "05".
        Dim dt As DataTable = My_SELECT(myCon, " SELECT MID(kt_code, 3, 2) AS bucode, kt_myung FROM kt WHERE LEFT(kt_code, 2) = '18' AND RIGHT(kt_code, 2) <> '00' ORDER BY kt_code ASC ", WSREC.DBDir)
        For Each r As DataRow In dt.Rows
            cmbBu.Items.Add(Trim(r("bucode") & "") & " " & Trim(r("kt_myung") & ""))
        Next
        _loading = False
        ' Setting SelectedIndex raises SelectedIndexChanged, which performs the first BaseLoad.
        ' With an empty list nothing is loaded.
        If cmbBu.Items.Count > 0 Then cmbBu.SelectedIndex = 0
    End Sub

    Private Sub cmbBu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbBu.SelectedIndexChanged
        If _loading OrElse BuCode = "" Then Exit Sub
        BaseLoad()
    End Sub

    Private Sub BaseLoad()
        programLoad()
        ' Each form control loads the department's defaults for its own gubun letter, the same
        ' letter btnSave passes when saving.
        If tabAuth.TabPages.Contains(Tab서식권한) Then User서식1.BaseLoad(BuCode, "E")
        User제증명관리1.BaseLoad(BuCode, "C")
        If tabAuth.TabPages.Contains(Tab공통서식권한) Then User공통서식관리1.BaseLoad(BuCode, "F")
    End Sub

    ''' <summary>The program list of 사용자관리 (pronew) with the department's 'A' defaults ticked.</summary>
    Private Sub programLoad()
        Dim sql As String = " SELECT * FROM pronew WHERE pro_index = '2' "
        ' pro_hanbang is compared as a string, so only values sorting below '2' remain when
        ' HanbangYn is False.
        If WSREC.HanbangYn = False Then sql &= " AND pro_hanbang < '2' "
        ' Programs with pro_etc1 'N' are dropped, as are codes starting with 'I', except the one
        ' program named here.
        sql &= " AND pro_etc1 <> 'N' AND (LEFT(pro_code, 1) <> 'I' OR pro_myung = '제증명발행대장') ORDER BY pro_myung ASC "
        Dim programs As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)

        Dim auths As DataTable = UserSelect(" SELECT * FROM authnew WHERE auth_index = '0' AND auth_user = @Bu AND auth_gubun = 'A' ", WSREC.DBDir, New With {.Bu = BuCode})

        grdProgram.Rows.Clear()
        For Each p As DataRow In programs.Rows
            Dim code As String = Trim(p("pro_code") & "")
            ' Slot 0 is unused. Slots 1 to 6 are all, search, insert, update, delete and print,
            ' the layout btnSave builds in proAuth.
            Dim flags(6) As String
            modBojo.progAuthClear(flags)
            ' Every default is scanned for each program. If two rows share a pro_code, the last
            ' one read wins.
            For Each a As DataRow In auths.Rows
                If Trim(a("auth_procode") & "") = code Then flags = modBojo.uaReadFromRs(a).proAuth
            Next
            ' A right shows as ticked only when its flag is exactly "1". The program code goes in
            ' the last column so btnSave can read it back.
            grdProgram.Rows.Add(Trim(p("pro_myung") & ""), flags(1) = "1", flags(2) = "1", flags(3) = "1", flags(4) = "1", flags(5) = "1", flags(6) = "1", code)
        Next
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If BuCode = "" Then Exit Sub
        If Msg(cmbBu.Text & " 부서의 기본권한을 저장하시겠습니까?", MessageBoxButtons.YesNo, 2, "") <> DialogResult.Yes Then Exit Sub
        ' Commits a cell still in edit, so the last click is included in the save.
        grdProgram.EndEdit()

        ' Saving is delete-then-insert. All 'A' defaults of the department are removed first, and
        ' only rows with a ticked right are written back, so a program with nothing ticked ends
        ' with no row.
        AuthNewRepository.DeleteData(BuCode, "A")
        For Each row As DataGridViewRow In grdProgram.Rows
            Dim uaR As New modBojo.userAuthRecord
            modBojo.uaRecordClear(uaR)
            uaR.Index = "0"
            uaR.User = BuCode
            uaR.ProMyung = row.Cells(colProgram.Index).Value & ""
            uaR.ProCode = row.Cells(colCode.Index).Value & ""
            ' ProSeq is the 1-based grid position, which follows the pro_myung order of
            ' programLoad.
            uaR.ProSeq = row.Index + 1
            uaR.InUser = modBojo.bUsrR.ID
            uaR.Auth = If(row.Cells(colAll.Index).Value = True, "1", "0")
            uaR.Search = If(row.Cells(colSelect.Index).Value = True, "1", "0")
            uaR.Insert = If(row.Cells(colInsert.Index).Value = True, "1", "0")
            uaR.Update = If(row.Cells(colUpdate.Index).Value = True, "1", "0")
            uaR.Delete = If(row.Cells(colDelete.Index).Value = True, "1", "0")
            uaR.Printed = If(row.Cells(colPrint.Index).Value = True, "1", "0")
            ' Rebuilt in the same layout programLoad reads, with slot 0 empty, so progAuthChecked
            ' sees the six rights.
            uaR.proAuth = {"", uaR.Auth, uaR.Search, uaR.Insert, uaR.Update, uaR.Delete, uaR.Printed}
            If modBojo.progAuthChecked(uaR.proAuth) Then modBojo.authTableInsert(uaR, "A")
        Next

        If tabAuth.TabPages.Contains(Tab서식권한) Then User서식1.baseSave(BuCode, "E")
        User제증명관리1.baseSave(BuCode, "C")
        If tabAuth.TabPages.Contains(Tab공통서식권한) Then User공통서식관리1.baseSave(BuCode, "F")

        ' Reloads from the database, so the grid and controls show what was actually stored.
        BaseLoad()
    End Sub

    ''' <summary>전체 ticks or clears the five single rights of its row.</summary>
    Private Sub grdProgram_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles grdProgram.CellValueChanged
        If e.RowIndex < 0 OrElse e.ColumnIndex <> colAll.Index Then Exit Sub
        Dim v As Boolean = (grdProgram.Rows(e.RowIndex).Cells(colAll.Index).Value = True)
        ' Assumes colSelect through colPrint are adjacent column indexes holding the five single
        ' rights.
        For c As Integer = colSelect.Index To colPrint.Index
            ' These writes raise CellValueChanged again, but for other columns, so the guard above
            ' returns and no loop forms.
            grdProgram.Rows(e.RowIndex).Cells(c).Value = v
        Next
    End Sub

    Private Sub grdProgram_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles grdProgram.CurrentCellDirtyStateChanged
        ' Committing at once makes a checkbox click raise CellValueChanged right away, instead of
        ' only when the cell is left.
        If grdProgram.IsCurrentCellDirty Then grdProgram.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    ''' <summary>The form catalogue follows the selected rights tab.</summary>
    Private Sub tabAuth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabAuth.SelectedIndexChanged
        ' The catalogue is hidden for general rights. For the form tabs it reloads using the tab
        ' caption.
        User서식조회1.Visible = (tabAuth.SelectedTab IsNot Tab일반권한)
        If User서식조회1.Visible Then User서식조회1.FormLoad(tabAuth.SelectedTab.Text)
    End Sub

    Private Sub User서식조회1_ClickedFormInserRowAdd(form As String, formName As String) Handles User서식조회1.ClickedFormInserRowAdd
        ' Dispatch uses the tab caption, so these strings must match the tab texts exactly.
        Select Case tabAuth.SelectedTab.Text
            Case "서식권한"
                User서식1.InsertRow(form, formName)
            Case "제증명권한"
                User제증명관리1.InsertRow(form, formName)
            Case "공통서식권한"
                User공통서식관리1.InserRow(form, formName)
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
