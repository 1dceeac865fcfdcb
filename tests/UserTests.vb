Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon
Imports pelnodexVarSetup.clsVarSetup
Imports Xunit
Imports elveNix

''' <summary>
''' 사용자관리 (issue 10): each job run from clsBojo.ShowUser through the screen's own handlers, on users the
''' tests make (IDs UT_U*), then the rules the jobs rest on.
''' </summary>
Public Class UserTests
    Implements IDisposable

    Private ReadOnly _admin As userRecord
    Private ReadOnly _forms As New List(Of Form)

    Public Sub New()
        DbConLoad(True)
        host.Host.SignIn("ADMINISTRATOR", _admin)
        Exec("DELETE FROM cs2002.member WHERE user_id LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.authnew WHERE auth_user LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.authlog WHERE auth_user LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.ceruserauth WHERE cua_id LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.fixedformauth WHERE ffa_id LIKE 'UT\_U%'")
        Exec("DELETE FROM emr.emrusersform WHERE euf_user LIKE 'UT\_U%'")
        Exec("DELETE FROM cs2002.employee WHERE emp_code LIKE 'UT\_U%'")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Dialogs.Pump(50)
    End Sub

#Region "helpers"
    Private Shared Sub Exec(sql As String, Optional param As Object = Nothing)
        Dapper.SqlMapper.Execute(myCon, sql, param)
    End Sub

    Private Shared Function Scalar(sql As String, Optional param As Object = Nothing) As Object
        Return Dapper.SqlMapper.ExecuteScalar(myCon, sql, param)
    End Function

    Private Shared Sub AddUser(id As String, Optional jungji As String = "99981231", Optional bu As String = "01")
        Exec("REPLACE INTO cs2002.member (user_id, user_name, user_bu, user_jinchal, user_part, user_jungji, user_ymd) VALUES (@id, @name, @bu, '01', '0', @jungji, '20260101')",
             New With {.id = id, .name = "이" & id, .bu = bu, .jungji = jungji})
    End Sub

#End Region

    ' ---- rules ----

    Private Shared Function Hash(text As String) As String
        Using h = Security.Cryptography.SHA256.Create()
            Return String.Concat(h.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

    <Fact>
    Public Sub DepartmentDefaultsAreSavedByTheBaseRightsWindow()
        Exec("DELETE FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11'")
        Dim base As New frmUserBase
        base.Show()
        base.cmbBu.SelectedIndex = base.cmbBu.FindString("11")
        Dim row = base.grdProgram.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "입원수속")
        row.Cells(base.colAll.Index).Value = True
        base.User제증명관리1.InsertRow("C01", "진단서")
        Using d As New Dialogs(DialogResult.Yes)
            base.btnSave.PerformClick()
        End Using
        Assert.Equal("111111", Scalar("SELECT CONCAT(auth_auth, auth_select, auth_insert, auth_update, auth_delete, auth_print) FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11' AND auth_procode = 'A101' AND auth_gubun = 'A'"))
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11' AND auth_procode = 'C01' AND auth_gubun = 'C'")))
        base.Close()
        Exec("DELETE FROM cs2002.authnew WHERE auth_index = '0' AND auth_user = '11'")
    End Sub

    <Fact>
    Public Sub BatchRightsAreGrantedAndWithdrawnForCheckedUsers()
        AddUser("UT_UH1")
        AddUser("UT_UH2")
        Dim usr As userRecord = _admin
        Dim batch As New frmUserBatchAuth
        batch.firstSetting(usr)
        batch.Show()
        For Each r As DataGridViewRow In batch.grdUsers.Rows
            If CStr(r.Cells(1).Value).StartsWith("UT_UH") Then r.Cells(0).Value = True
        Next
        batch.tabAuth.SelectedTab = batch.Tab제증명권한
        batch.User제증명관리1.InsertRow("C02", "소견서")
        Using d As New Dialogs(DialogResult.Yes)
            batch.btnGrant.PerformClick()
        End Using
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.ceruserauth WHERE cua_id LIKE 'UT\_UH%' AND cua_form = 'C02' AND cua_dc <> '1'")))

        Using d As New Dialogs(DialogResult.Yes)
            batch.btnRevoke.PerformClick()
        End Using
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM cs2002.ceruserauth WHERE cua_id LIKE 'UT\_UH%' AND cua_form = 'C02' AND cua_dc <> '1'")))
        batch.Close()
    End Sub

    <Fact>
    Public Sub PasswordRulesAndHashing()
        Assert.False(modUser.passwordValidate("ab1!"))
        Assert.False(modUser.passwordValidate("abcd1234"))
        Assert.True(modUser.passwordValidate("abc1234!"))
        Assert.False(modUser.passwordValidate("abcdefghijk"))
        Assert.True(modUser.passwordValidate("abcdefghij1"))
        Assert.Equal(Hash("pw"), modUser.passwordEncryption("SHA256", "pw"))
        Assert.Equal("pw", modUser.passwordEncryption("PLAIN", "pw"))
    End Sub

End Class
