' Stand-in for the hospital program's login-log module pelnodexLogin.dll, which frmUser loads by
' file name and calls late-bound. Each opens a window listing rows of the program log that the
' library's LoginLogInsert/LoginLogInsert_Out write (cs2002log.loginlog: who opened which screen on
' which computer, and when it was closed):
'   clsLogin.loginLogList(WSREC, myCon, userId): the rows of one user (every user when userId is
'     blank), newest first (기타 ▸ 로그인기록).
'   clsLogin.loginAccLogList(user): every user's rows of the last three months, newest first: the
'     record of who reached which screen (기타 ▸ 개인정보접속기록); the viewer is named in the title.
'   clsProgramLog.callProgramLog(user): the use of each program over the log: how often, by how
'     many users, first and last use (기타 ▸ 출력(엑셀저장)로그).
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon

Public Class clsLogin

    Public Sub loginLogList(wsrec As Object, con As MySqlConnection, userId As String)
        Dim dt = LogQuery(con, "SELECT ll_id AS 아이디, ll_name AS 이름, ll_computer AS 컴퓨터, ll_program AS 프로그램, " &
                          "ll_indate AS 접속시각, ll_outdate AS 종료시각 FROM cs2002log.loginlog " &
                          "WHERE @id = '' OR ll_id = @id ORDER BY ll_indate DESC, ll_auto DESC",
                          New MySqlParameter("@id", Trim(If(userId, ""))))
        LogWindow.Open("로그인기록" & If(Trim(userId & "") = "", "", " - " & Trim(userId)), dt)
    End Sub

    Public Sub loginAccLogList(user As Object)
        Dim dt = LogQuery(myCon, "SELECT ll_indate AS 접속시각, ll_outdate AS 종료시각, ll_id AS 아이디, ll_name AS 이름, " &
                          "ll_program AS 프로그램, ll_computer AS 컴퓨터 FROM cs2002log.loginlog " &
                          "WHERE ll_indate >= @from ORDER BY ll_indate DESC, ll_auto DESC",
                          New MySqlParameter("@from", Date.Today.AddMonths(-3)))
        LogWindow.Open("개인정보접속기록 (최근 3개월) - 조회자 " & user.ID & " " & user.Name, dt)
    End Sub

    Friend Shared Function LogQuery(con As MySqlConnection, sql As String, ParamArray ps As MySqlParameter()) As DataTable
        Dim dt As New DataTable
        Using cmd As New MySqlCommand(sql, con)
            cmd.Parameters.AddRange(ps)
            Using da As New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

End Class

Public Class clsProgramLog

    Public Sub callProgramLog(user As Object)
        Dim dt = clsLogin.LogQuery(myCon, "SELECT ll_program AS 프로그램, COUNT(*) AS 사용횟수, COUNT(DISTINCT ll_id) AS 사용자수, " &
                                   "MIN(ll_indate) AS 최초사용, MAX(ll_indate) AS 최종사용 FROM cs2002log.loginlog " &
                                   "GROUP BY ll_program ORDER BY MAX(ll_indate) DESC")
        LogWindow.Open("프로그램 사용기록 - 조회자 " & user.ID & " " & user.Name, dt)
    End Sub

End Class

''' <summary>A plain window with the rows in a read-only grid; the title counts them.</summary>
Friend Class LogWindow

    Public Shared Sub Open(title As String, dt As DataTable)
        Dim frm As New Form With {.Text = title & " (" & dt.Rows.Count & "건)", .Width = 900, .Height = 520,
                                  .StartPosition = FormStartPosition.CenterScreen}
        frm.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                .DataSource = dt, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells})
        frm.Show()
    End Sub

End Class
