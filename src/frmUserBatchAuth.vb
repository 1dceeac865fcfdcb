Imports pelnodexModCommon.modCommon

''' <summary>
''' 권한일괄: grants or withdraws the forms of the selected rights tab for every checked user at once.
''' The forms come from the catalogue on the right (check column, 선택이동/모두이동).
''' </summary>
Public Class frmUserBatchAuth
    ''' <summary>
    ''' Kept only for btnJin, which passes it to GiveAuthToJin.
    ''' </summary>
    Private _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord

    Public Sub firstSetting(usrR As pelnodexVarSetup.clsVarSetup.userRecord)
        _mUsrR = usrR
        User서식1.mUsrR = usrR
        User제증명관리1.mUsrR = usrR
        User공통서식관리1.mUsrR = usrR

        ' Tabs removed here can never be selected, so the grant and revoke cases for them cannot
        ' run.
        If WSREC.Setup153 <> "Y" Then tabAuth.TabPages.Remove(Tab서식권한)
        If Not WSREC.UseCommonForm Then tabAuth.TabPages.Remove(Tab공통서식권한)

        User서식조회1.IsMenu = True
        User서식조회1.ChkColumnVisible = True

        usersLoad()
        ' Called directly so the catalogue and btnJin match the tab that is selected when the
        ' window opens.
        tabAuth_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    ''' <summary>Users in service today; those who held EMR forms when the window opened are blue.</summary>
    Private Sub usersLoad()
        ' user_jungji is compared as a yyyyMMdd string, so only users whose value is later than
        ' today's date are listed.
        Dim dt As DataTable = UserSelect(" SELECT user_id, user_name, user_bu FROM member WHERE user_jungji > @Today ORDER BY user_id ", WSREC.DBDir, New With {.Today = Format(Date.Today, "yyyyMMdd")})
        ' Read once here, so the blue colouring is not refreshed after a grant or revoke.
        Dim emrUsers As List(Of String) = User서식1.ListID_EMRUserForms()

        grdUsers.Rows.Clear()
        For Each r As DataRow In dt.Rows
            Dim id As String = Trim(r("user_id") & "")
            Dim bu As String = Trim(r("user_bu") & "")
            ' Rows.Add returns the new row's index, which is used to colour that row.
            Dim n As Integer = grdUsers.Rows.Add(False, id, Trim(r("user_name") & ""), bu & " " & buCodeNameSeek(bu))
            If emrUsers.Contains(id) Then grdUsers.Rows(n).DefaultCellStyle.ForeColor = Color.Blue
        Next
    End Sub

    Private Function checkedIds() As List(Of String)
        ' Commits a tick still in edit, so it is counted.
        grdUsers.EndEdit()
        Dim ids As New List(Of String)
        For Each row As DataGridViewRow In grdUsers.Rows
            If row.Cells(colChk.Index).Value = True Then ids.Add(row.Cells(colId.Index).Value & "")
        Next
        ' The message is shown here, so callers only need to test Count.
        If ids.Count = 0 Then Msg("사용자를 선택하세요.", MessageBoxButtons.OK, 1, "")
        Return ids
    End Function

    ''' <summary>Adds the forms of the grid to each checked user; rights the user already has stay.</summary>
    Private Sub btnGrant_Click(sender As Object, e As EventArgs) Handles btnGrant.Click
        Dim ids As List(Of String) = checkedIds()
        If ids.Count = 0 Then Exit Sub
        If Msg($"선택한 사용자 {ids.Count}명에게 {tabAuth.SelectedTab.Text}을 부여하시겠습니까?", MessageBoxButtons.YesNo, 2, "") <> DialogResult.Yes Then Exit Sub

        ' Walks the grid rather than ids so each user's name can be read alongside the id.
        For Each row As DataGridViewRow In grdUsers.Rows
            If Not ids.Contains(row.Cells(colId.Index).Value & "") Then Continue For
            Dim id As String = row.Cells(colId.Index).Value & ""
            Dim name As String = row.Cells(colName.Index).Value & ""
            Select Case tabAuth.SelectedTab.Text
                Case "서식권한"
                    ' The controls act on one user at a time through uID and uName, so both are
                    ' set before each call. The last checked user remains set afterwards.
                    User서식1.uID = id : User서식1.uName = name
                    User서식1.chartFormAdd()
                Case "제증명권한"
                    User제증명관리1.uID = id : User제증명관리1.uName = name
                    User제증명관리1.ChartFormAdd()
                Case "공통서식권한"
                    User공통서식관리1.uID = id : User공통서식관리1.uName = name
                    User공통서식관리1.UserSave()
            End Select
        Next
    End Sub

    ''' <summary>Withdraws the forms of the grid from each checked user (the controls ask first).</summary>
    Private Sub btnRevoke_Click(sender As Object, e As EventArgs) Handles btnRevoke.Click
        Dim ids As List(Of String) = checkedIds()
        If ids.Count = 0 Then Exit Sub

        ' Unlike grant and revoke-all, there is no confirmation here; the controls themselves ask.
        Select Case tabAuth.SelectedTab.Text
            Case "서식권한"
                User서식1.UserDelete(True, ids)
            Case "제증명권한"
                User제증명관리1.UserDelete(True, ids)
            Case "공통서식권한"
                User공통서식관리1.UserDelBatch(ids)
        End Select
    End Sub

    ''' <summary>Withdraws every right of the selected kind from each checked user.</summary>
    Private Sub btnRevokeAll_Click(sender As Object, e As EventArgs) Handles btnRevokeAll.Click
        Dim ids As List(Of String) = checkedIds()
        If ids.Count = 0 Then Exit Sub
        If Msg($"선택한 사용자 {ids.Count}명의 {tabAuth.SelectedTab.Text}을 모두 삭제하시겠습니까?", MessageBoxButtons.YesNo, 2, "") <> DialogResult.Yes Then Exit Sub

        Select Case tabAuth.SelectedTab.Text
            Case "서식권한"
                User서식1.DeleteBatchAuth(ids)
            Case "제증명권한"
                User제증명관리1.DeleteBatchAuth(ids)
            Case "공통서식권한"
                User공통서식관리1.DeleteBatchAuth(ids)
        End Select
    End Sub

    ''' <summary>Every member of 진료실 (bu 06) in service gets all built-in common forms.</summary>
    Private Sub btnJin_Click(sender As Object, e As EventArgs) Handles btnJin.Click
        If Msg("진료실 사용자 전원에게 기본 공통서식 권한을 부여하시겠습니까?", MessageBoxButtons.YesNo, 2, "") <> DialogResult.Yes Then Exit Sub
        User서식조회1.UseFormSet()
        User서식조회1.GiveAuthToJin(_mUsrR)
    End Sub

    Private Sub tabAuth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabAuth.SelectedIndexChanged
        ' Guards the direct call from firstSetting as well as the event when no tab is selected.
        If tabAuth.SelectedTab Is Nothing Then Exit Sub
        User서식조회1.FormLoad(tabAuth.SelectedTab.Text)
        ' The button appears only on the common-forms tab, so it never shows when that tab was
        ' removed.
        btnJin.Visible = (tabAuth.SelectedTab Is Tab공통서식권한)
    End Sub

    Private Sub User서식조회1_ClickedFormInserRowAdd(form As String, formName As String) Handles User서식조회1.ClickedFormInserRowAdd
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
