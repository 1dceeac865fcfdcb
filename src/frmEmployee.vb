Imports pelnodexModCommon.modCommon

''' <summary>
''' 처리자등록: the employee table (dialysis-room nurses emp_bcode '20', staff linked to a user ID
''' emp_bcode '31'). 신규 adds a row for the user selected in 사용자관리; 저장 writes new and changed rows.
''' </summary>
Public Class frmEmployee
    ''' <summary>
    ''' Set by firstSetting, with Nothing turned into an empty string; btnNew_Click writes this ID
    ''' into both emp_code and emp_userid.
    ''' </summary>
    Private _userId As String = ""
    Private _userName As String = ""
    Private _list As DataTable

    ''' <summary>
    ''' Paired by index with _headers: ListLoad gives column i the header i, so both arrays must
    ''' keep the same length and order.
    ''' </summary>
    Private ReadOnly _columns As String() = {"emp_code", "emp_name", "emp_bcode", "emp_userid", "emp_ymd", "emp_eymd", "emp_etc1", "emp_dc"}
    Private ReadOnly _headers As String() = {"코드", "성명", "구분", "사용자ID", "시작일자", "종료일자", "전담", "중지"}

    ''' <summary>
    ''' Must run before btnNew_Click or btnSave_Click, because _list is only created in ListLoad.
    ''' </summary>
    Public Sub firstSetting(userId As String, userName As String)
        _userId = If(userId, "")
        _userName = If(userName, "")
        ListLoad()
    End Sub

    Private Sub ListLoad()
        _list = UserSelect(" SELECT " & Join(_columns, ", ") & " FROM employee ORDER BY emp_bcode, emp_code ", WSREC.DBDir)
        grdList.DataSource = _list
        For i As Integer = 0 To _columns.Length - 1
            grdList.Columns(_columns(i)).HeaderText = _headers(i)
        Next
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ' New rows default to kind '31', today as start date (e.g. 20240105), end date 99981231
        ' and 중지 "0".
        Dim r As DataRow = _list.NewRow()
        r("emp_code") = _userId
        r("emp_name") = _userName
        r("emp_bcode") = "31"
        r("emp_userid") = _userId
        r("emp_ymd") = Format(Date.Today, "yyyyMMdd")
        r("emp_eymd") = "99981231"
        r("emp_etc1") = ""
        r("emp_dc") = "0"
        _list.Rows.Add(r)
        ' Moves the cursor to the added row, which is last in the grid.
        grdList.CurrentCell = grdList.Rows(grdList.Rows.Count - 1).Cells(0)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Commits the cell being edited so its change is counted in RowState.
        grdList.EndEdit()
        For Each r As DataRow In _list.Rows
            ' This first pass only checks for blank fields; one bad added or changed row stops the
            ' save before any row is written.
            If r.RowState <> DataRowState.Added AndAlso r.RowState <> DataRowState.Modified Then Continue For
            If Trim(r("emp_code") & "") = "" OrElse Trim(r("emp_name") & "") = "" Then
                Msg("코드와 성명을 입력하세요.", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
        Next

        For Each r As DataRow In _list.Rows
            ' OldCode is the emp_code as loaded, so an UPDATE still finds the row after its code
            ' was edited.
            Dim values = New With {.Code = Trim(r("emp_code") & ""), .Name = Trim(r("emp_name") & ""), .Bcode = Trim(r("emp_bcode") & ""),
                                   .UserId = Trim(r("emp_userid") & ""), .Ymd = Trim(r("emp_ymd") & ""), .Eymd = Trim(r("emp_eymd") & ""),
                                   .Etc1 = Trim(r("emp_etc1") & ""), .Dc = Trim(r("emp_dc") & ""),
                                   .OldCode = If(r.RowState = DataRowState.Modified, Trim(r("emp_code", DataRowVersion.Original) & ""), "")}
            ' Unchanged and deleted rows match neither case and are not written.
            Select Case r.RowState
                Case DataRowState.Added
                    UserExecute(" REPLACE INTO employee (emp_code, emp_name, emp_bcode, emp_userid, emp_ymd, emp_eymd, emp_etc1, emp_dc) 
    VALUES (@Code, @Name, @Bcode, @UserId, @Ymd, @Eymd, @Etc1, @Dc) ", WSREC.DBDir, values)
                Case DataRowState.Modified
                    UserExecute(" UPDATE employee SET emp_code = @Code, emp_name = @Name, emp_bcode = @Bcode, emp_userid = @UserId, 
    emp_ymd = @Ymd, emp_eymd = @Eymd, emp_etc1 = @Etc1, emp_dc = @Dc WHERE emp_code = @OldCode ", WSREC.DBDir, values)
            End Select
        Next

        ' Reloading replaces _list, so every row is Unchanged again and the next save does not
        ' repeat these writes.
        ListLoad()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
