' Stand-in for the hospital program's search module pelnodexSeek.dll, which the screens load by file
' name (modBojo.InjukSearchShow, FrmPersonaloutput.PtSearch) and call late-bound:
'   InjukSearch(WSREC, myCon, gubun, ByRef value): a patient search dialog over the wj table; the
'     operator types a chart number or a name, picks a row, and value comes back as chart (8
'     characters), two spaces, name. Cancel gives "".
'   PTSearch(WSREC, myCon, gubun, ByRef post, jibun, ByRef seq, ByRef juso1, ByRef juso2, ByRef optno):
'     an address search over the addresses the patient rows hold (wj_post, wj_juso); the picked
'     row gives post, the address, seq (the first patient row with that address) and optno ("1" lot
'     number address, "2" road-name address). Cancel leaves post "".
' The site record WSREC is read late-bound for its main database name (DBDir).
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient

Public Class clsSeek

    Public Sub InjukSearch(wsrec As Object, con As MySqlConnection, gubun As String, ByRef value As String)
        Dim db As String = wsrec.DBDir
        Using dlg As New SeekForm("수진자 검색 (" & gubun & ")", "차트번호 또는 이름")
            dlg.Search = Function(text As String)
                             Dim sql = "SELECT wj_chart AS 차트번호, wj_suname AS 이름, wj_birthday AS 생년월일, wj_sex AS 성별, " &
                                       "wj_lymd AS 최종내원 FROM `" & db & "`.wj WHERE wj_chart = @chart OR wj_chart LIKE @like " &
                                       "OR wj_suname LIKE @like ORDER BY wj_chart LIMIT 500"
                             Dim chart = text
                             If IsNumeric(text) Then chart = Format(Val(text), "00000000")
                             Return Query(con, sql, New MySqlParameter("@chart", chart), New MySqlParameter("@like", "%" & text & "%"))
                         End Function
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim row = dlg.Picked
                value = CStr(row("차트번호")).PadRight(8).Substring(0, 8) & "  " & CStr(row("이름"))
            Else
                value = ""
            End If
        End Using
    End Sub

    Public Sub PTSearch(wsrec As Object, con As MySqlConnection, gubun As String, ByRef post As String, jibun As String,
                        ByRef seq As String, ByRef juso1 As String, ByRef juso2 As String, ByRef optno As String)
        Dim db As String = wsrec.DBDir
        Dim road As Boolean = (Trim(jibun) = "2")
        Dim title = If(road, "우편번호 검색 (도로명주소)", "우편번호 검색 (지번주소)")
        Using dlg As New SeekForm(title, "우편번호 또는 주소")
            dlg.Search = Function(text As String)
                             Dim sql = "SELECT wj_post AS 우편번호, wj_juso AS 주소, MIN(wj_auto) AS 순번 FROM `" & db & "`.wj " &
                                       "WHERE wj_post <> '' AND (wj_post LIKE @post OR wj_juso LIKE @like) " &
                                       "GROUP BY wj_post, wj_juso ORDER BY wj_post, wj_juso"
                             Dim dt = Query(con, sql, New MySqlParameter("@post", text & "%"), New MySqlParameter("@like", "%" & text & "%"))
                             ' The operator's choice of lot-number or road-name addresses keeps only that kind.
                             For Each r In dt.Select()
                                 If IsRoadAddress(r("주소") & "") <> road Then r.Delete()
                             Next
                             dt.AcceptChanges()
                             Return dt
                         End Function
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim row = dlg.Picked
                post = row("우편번호") & ""
                seq = row("순번") & ""
                juso1 = row("주소") & ""
                juso2 = ""
                optno = If(road, "2", "1")
            Else
                post = ""
            End If
        End Using
    End Sub

    ''' <summary>A road-name address names a 로/길 followed by a building number.</summary>
    Friend Shared Function IsRoadAddress(juso As String) As Boolean
        Return Regex.IsMatch(juso, "(로|길)\s*\d")
    End Function

    Friend Shared Function Query(con As MySqlConnection, sql As String, ParamArray ps As MySqlParameter()) As DataTable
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

''' <summary>The search dialog: a text box (Enter searches), the rows found, 선택/취소.</summary>
Friend Class SeekForm
    Inherits Form

    Public Search As Func(Of String, DataTable)
    Public Picked As DataRow
    Private ReadOnly txt As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False}
    Private ReadOnly btnOk As New Button With {.Text = "선택", .Dock = DockStyle.Right}
    Private ReadOnly btnCancel As New Button With {.Text = "취소", .Dock = DockStyle.Right, .DialogResult = DialogResult.Cancel}

    Public Sub New(title As String, hint As String)
        Text = title
        Width = 560 : Height = 420
        StartPosition = FormStartPosition.CenterScreen
        Dim bottom As New Panel With {.Dock = DockStyle.Bottom, .Height = 30}
        bottom.Controls.Add(btnOk) : bottom.Controls.Add(btnCancel)
        Controls.Add(grid)
        Controls.Add(New Label With {.Dock = DockStyle.Top, .Text = hint & " 입력 후 Enter", .Height = 18})
        Controls.Add(txt)
        Controls.Add(bottom)
        CancelButton = btnCancel
        AddHandler txt.KeyDown, Sub(s, e)
                                    If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True : RunSearch()
                                End Sub
        AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then Pick()
        AddHandler grid.KeyDown, Sub(s, e)
                                     If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True : Pick()
                                 End Sub
        AddHandler btnOk.Click, Sub(s, e) Pick()
    End Sub

    Private Sub RunSearch()
        grid.DataSource = Search(Trim(txt.Text))
        If grid.Rows.Count > 0 Then grid.Focus()
    End Sub

    Private Sub Pick()
        If grid.CurrentRow Is Nothing Then Return
        Picked = CType(grid.CurrentRow.DataBoundItem, DataRowView).Row
        DialogResult = DialogResult.OK
    End Sub

End Class
