' Stand-in for the hospital program's EMR certificate module cspEMRAuth.dll, which frmUser
' (certManagementShow) loads by file name and calls late-bound:
'   CMSCertManagement(myCon, WSREC, WKSREC, path): a window listing the users' signing
'   certificates as the member table holds them (user_certid, user_certdn and their state and
'   dates), users still in service first; a certificate past its end date is shown in red.
' The site record WSREC is read late-bound for its main database name (DBDir); WKSREC and path
' (the program folder) are not needed to list them.
Imports MySql.Data.MySqlClient

Public Class clsEMRAuth

    Public Sub CMSCertManagement(con As MySqlConnection, wsrec As Object, wksrec As Object, path As String)
        Dim db As String = wsrec.DBDir
        Dim today = Date.Today.ToString("yyyyMMdd")
        Dim sql = "SELECT user_id AS 아이디, user_name AS 이름, user_certid AS 인증서ID, user_certdn AS 인증서DN, " &
                  "user_certstatus AS 상태, user_certsymd AS 시작일, user_certeymd AS 만료일, user_jungji AS 사용종료일 " &
                  "FROM `" & db & "`.member WHERE user_certid <> '' OR IFNULL(user_certdn, '') <> '' " &
                  "ORDER BY user_jungji <= @today, user_id"
        Dim dt As New DataTable
        Using cmd As New MySqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@today", today)
            Using da As New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using

        Dim frm As New Form With {.Text = "사용자 인증서 관리 (" & dt.Rows.Count & "명)", .Width = 900, .Height = 480,
                                  .StartPosition = FormStartPosition.CenterScreen}
        Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                           .DataSource = dt, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells}
        AddHandler grid.DataBindingComplete, Sub()
                                                 For Each r As DataGridViewRow In grid.Rows
                                                     Dim eymd = r.Cells("만료일").Value & ""
                                                     If eymd <> "" AndAlso eymd < today Then r.DefaultCellStyle.ForeColor = Color.Red
                                                 Next
                                             End Sub
        frm.Controls.Add(grid)
        frm.Show()
    End Sub

End Class
