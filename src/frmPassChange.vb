Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon

''' <summary>
''' Sets a new password for uID. uPass is the stored hash, kept as the previous password. uInit is
''' the administrator's reset (암호초기화). uChange tells the caller whether the password was changed.
''' </summary>
Public Class frmPassChange
    Public uID As String
    Public uPass As String
    Public uInit As Boolean
    Public uChange As Boolean

    Public Sub firstSetting()
        lblUser.Text = "사용자 ID : " & uID
        If uInit Then Me.Text = "비밀번호 초기화"
        txtNew.Text = ""
        txtConfirm.Text = ""
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim newPass As String = txtNew.Text

        If newPass <> txtConfirm.Text Then
            Msg("새 비밀번호와 확인이 다릅니다.", MessageBoxButtons.OK, 1, "")
            txtConfirm.Focus()
            Exit Sub
        End If
        If Not passwordValidate(newPass) Then
            Msg("비밀번호 규칙에 맞지 않습니다." & vbCrLf & lblRule.Text, MessageBoxButtons.OK, 1, "")
            txtNew.Focus()
            Exit Sub
        End If

        ' A reset password is an initial one, as for a new account (user_lock '3').
        Dim sql As String = " UPDATE member SET user_prevpass = @Prev, user_pass = @Pass, 
    user_pwdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), user_lock = @Lock, user_lockdate = '', user_upmanager = @Manager 
    WHERE user_id = @Id "
        UserExecute(sql, WSREC.DBDir, New With {.Prev = If(uPass, ""), .Pass = passwordEncryption("SHA256", newPass),
                    .Lock = If(uInit, "3", ""), .Manager = If(modBojo.bUsrR.ID, ""), .Id = uID})

        ' The password history (비밀번호 변경 이력) reads these entries of the member log.
        Save(WSREC.DBDir, "member", If(uInit, SaveLogKind.PasswordInit, SaveLogKind.PasswordChange), uID,
             "AND user_id = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(uID, "")) & "'", "")

        uChange = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
