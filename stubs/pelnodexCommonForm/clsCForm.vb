' Stand-in for the hospital program's common-form module pelnodexCommonForm.dll, which frmUser
' (기타 ▸ 공통서식 권한부여) loads by file name and calls late-bound: FixedFormAuthOpen(user) opens a
' window of the fixed-form rights in force (fixedformauth rows not withdrawn, ffa_dc <> '1'): per
' user and form the rights 전체/조회/입력/삭제/인쇄, with the user's name from member. The title
' names the user who opened it.
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon

Public Class clsCForm

    Public Sub FixedFormAuthOpen(user As Object)
        Dim sql = "SELECT ffa_id AS 아이디, user_name AS 이름, ffa_formcode AS 서식코드, ffa_formname AS 서식명칭, " &
                  "ffa_auth AS 전체, ffa_read AS 조회, ffa_insert AS 입력, ffa_delete AS 삭제, ffa_print AS 인쇄, " &
                  "ffa_indate AS 등록일시, ffa_update AS 수정일시 FROM `" & WSREC.DBDir & "`.fixedformauth " &
                  "LEFT JOIN `" & WSREC.DBDir & "`.member ON user_id = ffa_id WHERE ffa_dc <> '1' ORDER BY ffa_id, ffa_formcode"
        Dim dt As New DataTable
        Using da As New MySqlDataAdapter(sql, myCon)
            da.Fill(dt)
        End Using
        Dim frm As New Form With {.Text = "공통서식 권한 (" & dt.Rows.Count & "건) - " & user.ID & " " & user.Name,
                                  .Width = 900, .Height = 520, .StartPosition = FormStartPosition.CenterScreen}
        frm.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                .DataSource = dt, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells})
        frm.Show()
    End Sub

End Class
