Imports pelnodexModCommon.modCommon

''' <summary>권한이력: the authlog rows of one user, newest first.</summary>
Public Class frmUserAuthHistory

    ''' <summary>Loads the user's history; False (and a message) when there is none.</summary>
    Public Function FirstSetting(userId As String, userName As String) As Boolean
        ' Newest first: rows are ordered by auth_date descending, and auth_auto descending orders
        ' rows that share the same date.
        Dim sql As String = " SELECT * FROM authlog WHERE auth_user = @Id ORDER BY auth_date DESC, auth_auto DESC "
        Dim dt As DataTable = UserSelect(sql, WSREC.DBDir, New With {.Id = userId})

        ' With no rows the method returns False before any label or grid is filled, so the form is
        ' left in its designer state.
        If dt.Rows.Count = 0 Then
            Msg($"{userId}({userName})의 권한 이력이 없습니다.", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        lblUser.Text = $"사용자 : {userId} ({userName})"
        Me.Text = $"권한이력 - {userId} ({userName})"

        grdList.Rows.Clear()
        For Each dr As DataRow In dt.Rows
            Dim ual As modBojo.userAuthRecord = modBojo.ualReadFromRs(dr)
            Dim logDate As String = ual.Ymd
            ' Only values of 14 or more characters are reformatted, using their first 14
            ' characters: "12345678901234" gives Val 12345678901234, which formats to "1234-56-78
            ' 90:12:34". Shorter values are shown as stored.
            If logDate.Length >= 14 Then logDate = Format(Val(Strings.Left(logDate, 14)), "0000-00-00 00:00:00")

            ' auth_type and auth_proseq are read from the raw row rather than from the record. The
            ' value order must match grdList's column order.
            grdList.Rows.Add(logDate, authTypeName(Trim(dr("auth_type") & "")), ual.ProMyung, ual.ProMyung2,
                             modBojo.authGubunNameSeek(ual.Gubun), ual.Auth, ual.Search, ual.Insert, ual.Update,
                             ual.Delete, ual.Printed, ual.InUser, Trim(dr("auth_proseq") & ""))
        Next
        Return True
    End Function

    ''' <summary>auth_type: A general programs, E EMR forms, C certificates, F common forms, ID user deleted.</summary>
    Private Function authTypeName(authType As String) As String
        ' UCase lets lowercase codes match. Any unknown code, including an empty one, is shown
        ' unchanged.
        Select Case UCase(authType)
            Case "A" : Return "일반권한"
            Case "E" : Return "서식권한"
            Case "C" : Return "제증명권한"
            Case "F" : Return "공통서식권한"
            Case "ID" : Return "사용자삭제"
            Case Else : Return authType
        End Select
    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
