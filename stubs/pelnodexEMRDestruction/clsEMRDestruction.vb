' Stand-in for the hospital program's medical-record destruction module
' pelnodexEMRDestruction.dll, which frmUser (기타 ▸ 의무기록파기) loads by file name and calls
' late-bound: emrDestructionList(user, basePath) opens a window listing the patients whose records
' are due for destruction, i.e. whose last visit (wj_lymd) lies more than the ten years the
' medical records must be kept before today, oldest first, with the day each became due. The
' window's title names the user who opened it; basePath (the program folder) is not needed to list them.
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon

Public Class clsEMRDestruction

    Public Const KeepYears As Integer = 10

    Public Sub emrDestructionList(user As Object, basePath As String)
        Dim sql = "SELECT wj_chart AS 차트번호, wj_suname AS 이름, wj_fymd AS 최초내원, wj_lymd AS 최종내원, " &
                  "DATE_FORMAT(DATE_ADD(STR_TO_DATE(wj_lymd, '%Y%m%d'), INTERVAL @keep YEAR), '%Y%m%d') AS 파기대상일 " &
                  "FROM `" & WSREC.DBDir & "`.wj WHERE wj_lymd <> '' AND wj_lymd < @cut ORDER BY wj_lymd, wj_chart"
        Dim dt As New DataTable
        Using cmd As New MySqlCommand(sql, myCon)
            cmd.Parameters.AddWithValue("@keep", KeepYears)
            cmd.Parameters.AddWithValue("@cut", Date.Today.AddYears(-KeepYears).ToString("yyyyMMdd"))
            Using da As New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Dim frm As New Form With {.Text = "의무기록 파기대상 (보존 " & KeepYears & "년 경과, " & dt.Rows.Count & "명) - " & user.ID & " " & user.Name,
                                  .Width = 760, .Height = 520, .StartPosition = FormStartPosition.CenterScreen}
        frm.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                .DataSource = dt, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells})
        frm.Show()
    End Sub

End Class
