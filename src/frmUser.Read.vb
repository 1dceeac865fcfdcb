Imports MySql.Data.MySqlClient
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports pelnodexVarSetup

Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Fills the edit fields from the member row for uID. The form is cleared first, so a failed
    ''' lookup leaves an empty form holding only the typed ID, with the password box enabled for
    ''' entering a new account. On a hit, the ID, name, department, rights sheets and all three
    ''' form-rights controls are loaded, and password change is enabled.
    ''' </summary>
    Private Sub userRead(uID As String)
        Dim member As New clsVarSetup.userRecord
        Dim mReadR As clsVarSetup.userRecord

        userClear()
        usrRecordClear(member)

        Me.txtUser.Text = uID
        If usrReadFromID(uID, mReadR) = False Then
            Me.txtPass.Enabled = True
            Me.txtPass.BackColor = Color.White
            Exit Sub
        End If

        ' Tag holds the ID the record was loaded with. userSave compares the typed ID with it,
        ' ignoring case, and skips the duplicate check when they match, so editing a user does not
        ' collide with its own row.
        Me.txtUser.Tag = uID

        newID = False
        Me.txtPass.Text = mReadR.Pass
        Me.txtName.Text = mReadR.Name
        Me.cmbBuCode.SelectedValue = mReadR.Bu
        Me.cmbSebuCode.SelectedValue = mReadR.Jinchal
        ' A stored sub-department code that is not in the combo's list leaves SelectedValue empty,
        ' so the raw code is shown as text instead. userSave then falls back to the first two
        ' characters of that text.
        If Me.cmbSebuCode.SelectedValue = Nothing Then Me.cmbSebuCode.Text = mReadR.Jinchal
        csCombo.SelectedValue(cmbReading) = mReadR.Etc7
        Me.txtMeditongId.Text = mReadR.Etc8

        ' Only 9 and 8 are recognised. Any other value, including blank, is shown as 0 일반사용자, and
        ' userSave stores back only the first character of this text.
        Select Case Trim(mReadR.Part)
            Case "9"
                Me.cmbPart.Text = "9 관리자"
            Case "8"
                Me.cmbPart.Text = "8 일반관리자"
            Case Else
                Me.cmbPart.Text = "0 일반사용자"
        End Select

        ' Ymd is a yyyyMMdd string. Val followed by the 0000-00-00 pattern inserts the dashes, so
        ' 99981231 becomes 9998-12-31. A blank value clears the picker instead.
        If mReadR.Ymd <> "" Then
            Me.dtpYmd.Value = Format(Val(mReadR.Ymd), "0000-00-00")
        Else
            Me.dtpYmd.Value = Nothing
            Me.dtpYmd.Text = ""
        End If

        ' The stop date is compared as a string. Anything above 99981231 is clamped to 9998-12-31
        ' for display, and userSave writes a blank stop date back as 99981231.
        Me.dtpJungji.Text = IIf(mReadR.Jungji > "99981231", "9998-12-31", Format(Val(mReadR.Jungji), "0000-00-00"))

        Me.txtCertId.Text = mReadR.certID
        Me.txtCertDN.Text = mReadR.certDN

        If Not Me.cmbJikgub?.SelectedValue Then
            ' The position value (Etc9) is applied to cmbJikgub only for department 11. userSave
            ' reads cmbJikgub back into Etc9 for every department.
            Select Case mReadR.Bu
                Case "11"
                    Me.cmbJikgub.SelectedValue = mReadR.Etc9
            End Select
        End If

        ' These two fields are filled only under pre-check site 3. userSave writes Etc1 and Etc3
        ' under the same condition, so other sites never touch them.
        If WSREC.preCheckUsing = True And Trim(WSREC.preCheckSite) = "3" Then
            Me.txtPreID.Text = mReadR.Etc1
            Me.txtPrePwd.Text = mReadR.Etc3
        End If

        ' Index "1" selects the user's own rights. All=True loads both rights sheets and all three
        ' form-rights controls, whichever tab is showing.
        userAuthLoad("1", uID, True)


        Me.cmdChange.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns False when no member row has this ID. On a hit, userR is built from the first row
    ''' and, as a side effect, imgSign is set from the user_sign column, or reset when that column
    ''' is DBNull.
    ''' </summary>
    Public Function usrReadFromID(ByVal userID As String, ByRef userR As clsVarSetup.userRecord, Optional ByVal errMessage As String = "", Optional signLoad As Boolean = False) As Boolean
        Dim myQuery As String
        Dim rs As DataTable

        myQuery = " SELECT * FROM member "
        myQuery = myQuery & " WHERE user_id = '" & MySqlHelper.EscapeString(userID & "") & "' "
        rs = My_SELECT(myCon, myQuery, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            errMessage = "미등록 사용자입니다"
            rs = Nothing
            Me.txtPass.Enabled = True
            Me.txtPass.BackColor = Color.White
            Return False
        Else
            userR = userReadFromRs(rs.Rows(0))

            ' 이미지 로드
            Dim img1 As Image
            Dim arr As DataRow() = rs.Select()

            ' This reads as (TypeOf … Is DBNull) = False, so the branch runs only when a signature
            ' blob is stored.
            If TypeOf arr(0)("user_sign") Is DBNull = False Then
                img1 = ImgLoad(arr(0)("user_sign"))
                ' The previous picture is disposed before it is replaced, so its GDI handle is
                ' released rather than left to the garbage collector.
                If imgSign.Image IsNot Nothing Then
                    imgSign.Image.Dispose()
                    imgSign.Image = Nothing
                End If
                imgSign.Image = img1
            Else
                imgReset()
            End If

            If rs IsNot Nothing Then
                rs.Dispose()
                rs = Nothing
            End If

            Return True
        End If

    End Function

    ''' <summary>
    ''' Decodes image bytes into a Bitmap that is independent of the stream. The decoded image is
    ''' copied into a new Bitmap before the stream closes, because a Bitmap built from a stream
    ''' needs that stream for its lifetime. An empty array returns Nothing, and a decode error is
    ''' shown in a message box and also returns Nothing.
    ''' </summary>
    Private Function ImgLoad(ByVal ImageByteArray As Byte()) As Image

        Dim img As Image = Nothing

        Try
            If ImageByteArray.Length > 0 Then
                Using ms As New System.IO.MemoryStream(ImageByteArray, True)
                    ms.Write(ImageByteArray, 0, ImageByteArray.Length)
                    Using tmp As New Bitmap(ms)
                        img = New Bitmap(tmp)
                    End Using
                    ms.Close()

                End Using
            End If
        Catch ex As Exception
            Msg(ex.ToString)
        End Try

        Return (img)
    End Function

    ''' <summary>
    ''' uIndex "1" reads a user's own rights. Callers pass "0" with the department code as uID to
    ''' read department defaults. Each list loader clears its own sheet, so each read must follow
    ''' its loader, as here: sheet 1 is loaded and read, then sheet 0.
    ''' </summary>
    Private Sub userAuthLoad(ByVal uIndex As String, ByVal uID As String, Optional All As Boolean = False)
        If All = True Then
            programListLoadFromGroup()
            userProgramAuthRead(uIndex, uID, 1)
            programListLoad()
            userProgramAuthRead(uIndex, uID, 0)
            User서식1.userProgramAuthRead(uIndex, uID)
            User제증명관리1.userProgramAuthRead(uIndex, uID)
            User공통서식관리1.userProgramAuthRead(uIndex, uID)
            Exit Sub
        End If

        ' Without All, only the part behind the selected XTabUser3 caption is reloaded. An
        ' unmatched caption loads nothing.
        Select Case Xtab3
            Case Is = "일반권한"
                programListLoadFromGroup()
                userProgramAuthRead(uIndex, uID, 1)
                programListLoad()
                userProgramAuthRead(uIndex, uID, 0)
            Case Is = "서식권한"
                User서식1.userProgramAuthRead(uIndex, uID)
            Case Is = "제증명권한"
                User제증명관리1.userProgramAuthRead(uIndex, uID)
            Case Is = "공통서식권한"
                User공통서식관리1.userProgramAuthRead(uIndex, uID)
        End Select

    End Sub

    ''' <summary>
    ''' Ticks the checkbox columns of one rights sheet from authnew rows of type A. Sheet 0 uses
    ''' columns 1 to 6, and sheet 1 uses columns 3 to 8. Returns False, leaving the sheet as it is,
    ''' when the user has no rows.
    ''' </summary>
    Private Function userProgramAuthRead(ByVal uIndex As String, ByVal uID As String, nSheet As Integer) As Boolean
        Dim myQuery As String
        Dim rs As DataTable
        Dim ls As userAuthRecord
        Dim ix, ic, iTop, iEnd, bRow As Integer

        myQuery = $" SELECT * FROM authnew 
    WHERE auth_index = '{MySqlHelper.EscapeString(uIndex & "")}' 
    AND auth_user = '{MySqlHelper.EscapeString(uID & "")}' 
    AND auth_gubun = 'A'
    ORDER BY auth_promyung ASC "
        rs = My_SELECT(myCon, myQuery, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Return False
        End If

        ' While isLoading is set, CheckEvent returns at once, so these ticks do not spread to the
        ' other columns or to the other sheet.
        Me.isLoading = True
        iTop = 1
        iEnd = 6
        If nSheet = 1 Then
            iTop = 3
            iEnd = 8
        End If

        bRow = 0
        With Me.sprUserAuth.Sheets(nSheet)
            For Each rsThis As DataRow In rs.Rows

                ls = uaReadFromRs(rsThis)
                ' On sheet 0 the search resumes from the previous hit, which works because the
                ' program list and these rows are both ordered by program name. A miss restarts
                ' the next search at row 0.
                bRow = spreadRowSeek(bRow, ls.ProMyung, nSheet)

                Debug.Print(bRow & "  " & ls.ProMyung & ":" & ls.Index)
                If bRow < 0 Then
                    bRow = 0
                Else
                    ix = 0
                    ' proAuth(1) is the 전체 flag. When it is 1, only the 전체 column is ticked and
                    ' the loop stops. Otherwise each flag equal to 1 ticks its own column. For
                    ' example, flags 011001 on sheet 0 tick columns 2, 3 and 6.
                    For ic = iTop To iEnd
                        ix = ix + 1

                        If Trim(ls.proAuth(ix)) = "1" Then
                            .Cells(bRow, ic).Value = True
                            If ic = iTop Then Exit For
                        End If
                    Next

                    ' The stored flag string is kept in a hidden column: 12 on sheet 1, 7 on sheet
                    ' 0. spreadToType reads column 7 as oldAuth, and userSave compares it with the
                    ' new flags to decide whether to write. Sheet 1 is not ordered by name, so its
                    ' search always restarts at row 0.
                    Select Case nSheet
                        Case 1
                            .Cells(bRow, 12).Text = Join(ls.proAuth, "")
                            bRow = 0
                        Case Else
                            .Cells(bRow, 7).Text = Join(ls.proAuth, "")
                    End Select
                End If
            Next
        End With

        rs = Nothing
        Me.isLoading = False
        Return True

    End Function

    ''' <summary>
    ''' Returns the first row at or after sRow whose name cell matches Program, ignoring case, or
    ''' -1. Sheet 0 holds names in column 0 and sheet 1 in column 2. A match counts only when the
    ''' column right after the name column is defined as a checkbox column.
    ''' </summary>
    Private Function spreadRowSeek(ByVal sRow As Integer, ByVal Program As String, nSheet As Integer) As Integer
        Dim lastRow, i, chCol As Integer

        lastRow = sprUserAuth.Sheets(nSheet).GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data)

        chCol = 0
        If nSheet = 1 Then
            chCol = 2
        End If
        With sprUserAuth.Sheets(nSheet)
            For i = sRow To lastRow
                If UCase(.Cells(i, chCol).Text) = UCase(Program) And Not .Columns(chCol + 1).CellType Is Nothing Then
                    If .Columns(chCol + 1).CellType.ToString = "CheckBoxCellType" Then
                        spreadRowSeek = i
                        Exit Function
                    End If
                End If
            Next
        End With

        spreadRowSeek = -1

    End Function

    Private Sub programListLoad()

        Dim myQuery As String
        Dim rs As DataTable
        Dim bRow As Integer
        With Me.sprUserAuth.Sheets(0)
            If .RowCount > 0 Then
                .ClearRange(0, 0, .RowCount - 1, .ColumnCount - 1, True)
            End If

            .RowCount = 0
        End With

        myQuery = " SELECT * FROM pronew "
        myQuery = myQuery & " WHERE pro_index = '2' "
        If WSREC.HanbangYn = False Then
            myQuery = myQuery & " AND pro_hanbang < '2' "
        End If
        myQuery = myQuery & " AND pro_etc1 <> 'N' "
        myQuery = myQuery & " AND (LEFT(pro_code, 1) <> 'I' OR pro_myung = '제증명발행대장')"
        myQuery = myQuery & " ORDER BY pro_myung ASC "

        rs = My_SELECT(myCon, myQuery, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Exit Sub
        End If

        bRow = 0
        With Me.sprUserAuth.Sheets(0)
            .RowCount = rs.Rows.Count

            '****** 서식에 대한 사항을 표시
            For Each rsThis As DataRow In rs.Rows

                .Cells(bRow, 0).Value = Trim(rsThis("pro_myung") & "")
                .Cells(bRow, 8).Value = Trim(rsThis("pro_code") & "")

                bRow = bRow + 1
            Next

        End With

        rs = Nothing

    End Sub

    ''' <summary>
    ''' Rebuilds sheet 1 as a tree. A group row is added whenever pro_group changes (blank shows as
    ''' 미등록), a subgroup row whenever pro_subgroup changes, then the program row with its name in
    ''' column 2. For example, (A,s1,p1), (A,s1,p2), (A,s2,p3) produce six rows: A, s1, p1, p2, s2,
    ''' p3.
    ''' </summary>
    Private Sub programListLoadFromGroup()
        Dim myQuery As String
        Dim rs As DataTable
        Dim bRow As Integer
        Dim bProgram, bGroup, bSubGroup As String
        Dim lSeq, lGroupSeq, lSubgroupSeq As Long
        With Me.sprUserAuth.Sheets(1)
            .ClearRange(0, 0, .RowCount, .ColumnCount, True)
            .RowCount = 0
        End With

        myQuery = " SELECT * FROM pronew "
        myQuery = myQuery & " WHERE pro_index = '2' "
        If WSREC.HanbangYn = False Then
            myQuery = myQuery & " AND pro_hanbang < '2' "
        End If
        myQuery = myQuery & " AND pro_etc1 <> 'N' "
        myQuery = myQuery & " AND (LEFT(pro_code, 1) <> 'I' OR pro_myung = '제증명발행대장')"
        myQuery = myQuery & " ORDER BY pro_seq ASC, pro_subgroup ASC, pro_groupseq ASC, pro_subgroupseq ASC "

        rs = My_SELECT(myCon, myQuery, WSREC.DBDir)

        If rs.Rows.Count = 0 Then
            rs = Nothing
            Exit Sub
        End If

        bRow = 0
        With Me.sprUserAuth.Sheets(1)

            '****** 서식에 대한 사항을 표시
            Dim bGubun As String = ""
            Dim bModule As String = Nothing

            For Each rsThis As DataRow In rs.Rows
                ' DoEvents keeps the window painting during a long load, but it also lets other
                ' queued events run part-way through.
                Application.DoEvents()
                bProgram = Trim(rsThis("pro_myung") & "")
                bGroup = Trim(rsThis("pro_group") & "")
                bSubGroup = Trim(rsThis("pro_subgroup") & "")
                ' These three sequence columns must not be NULL, because converting DBNull to Long
                ' throws.
                lSeq = rsThis("pro_seq")
                lGroupSeq = rsThis("pro_groupseq")
                lSubgroupSeq = rsThis("pro_subgroupseq")
                Dim bModule1 = bGroup
                If Trim(bModule1) = "" Then bModule1 = "미등록"
                If Trim(bGubun) <> Trim(bModule1) Then
                    .RowCount = bRow + 1
                    .AddSpanCell(bRow, 0, 1, 3)
                    .Cells(bRow, 0).Text = bModule1
                    .Cells(bRow, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    .Cells(bRow, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                    ' Header rows get locked text cells where programs have checkboxes, so they
                    ' cannot be ticked, and CheckEvent skips them.
                    .Cells(bRow, 3, bRow, 8).CellType = New FarPoint.Win.Spread.CellType.TextCellType
                    .Cells(bRow, 3, bRow, 8).Locked = True
                    .Cells(bRow, 9).Text = lSeq

                    bGubun = bModule1
                    ' Resetting the subgroup on each new group makes the first subgroup of every
                    ' group get its own row. A blank subgroup name never gets a row.
                    bModule = ""
                    bRow = bRow + 1
                End If

                If Trim(bModule) <> Trim(bSubGroup) Then
                    .RowCount = bRow + 1
                    .AddSpanCell(bRow, 1, 1, 2)
                    .Cells(bRow, 1).Text = bSubGroup
                    .Cells(bRow, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
                    .Cells(bRow, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
                    .Cells(bRow, 3, bRow, 8).CellType = New FarPoint.Win.Spread.CellType.TextCellType
                    .Cells(bRow, 3, bRow, 8).Locked = True

                    .Cells(bRow, 9).Text = lSeq
                    .Cells(bRow, 10).Text = lGroupSeq
                    bModule = bSubGroup
                    bRow = bRow + 1
                End If

                .RowCount = bRow + 1
                .AddSpanCell(bRow, 0, 1, 2)
                .Cells(bRow, 2).Text = bProgram
                .Cells(bRow, 9).Text = lSeq
                .Cells(bRow, 10).Text = lGroupSeq
                .Cells(bRow, 11).Text = lSubgroupSeq

                bRow = bRow + 1

            Next

        End With

        rs = Nothing

    End Sub

    ''' <summary>
    ''' Closes any open password-change window first, then shows a new one modally. The result is
    ''' whatever uChange holds when the dialog closes, starting from False.
    ''' </summary>
    Friend Function passwordChange(ByVal uID As String, ByVal uPass As String) As Boolean
        Dim mForm As New frmPassChange

        If FormActing("frmPassChange") Then Application.OpenForms("frmPassChange")?.Close()

        mForm.uID = uID
        mForm.uPass = uPass
        mForm.uChange = False
        mForm.uInit = True

        With mForm
            .firstSetting()
            .ShowDialog()
            passwordChange = .uChange
            .Dispose()
        End With
        mForm = Nothing
    End Function

    ''' <summary>
    ''' Encodes the bitmap in the given format. userSave uses JPEG for the signature blob.
    ''' </summary>
    Private Shared Function ImageToBytes(ByVal bmp As Bitmap, ByVal imgFormat As Imaging.ImageFormat) As Byte()
        Using ms = New System.IO.MemoryStream()
            bmp.Save(ms, imgFormat)
            Return ms.ToArray()
        End Using
    End Function


    ''' <summary>
    ''' Only column-header clicks act. A left click sorts, and a right click opens a column search:
    ''' a plain one for list 1, and one for list 2 that reports hits to Spread_SelectedCellHandler.
    ''' </summary>
    Private Sub sprUserList1_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprUserList1.CellClick, sprUserList2.CellClick
        If e.ColumnHeader = False Then Exit Sub

        Dim spread As FarPoint.Win.Spread.FpSpread = sender

        With spread.ActiveSheet
            If e.Button = MouseButtons.Left Then
                modComSpread.SpreadSort(spread, e)
            ElseIf e.Button = MouseButtons.Right Then
                If spread.Name = Me.sprUserList1.Name Then
                    Call SprSearchShow(Me.sprUserList1, Me.sprUserList1.ActiveSheetIndex, e.Column, Me.sprUserList1.ActiveSheet.ColumnHeader.Cells(0, e.Column).Text, 1)
                ElseIf spread.Name = Me.sprUserList2.Name Then
                    Call SprSearchFilter(spread, e.Column)
                End If
            End If
        End With

    End Sub

    Private Sub SprSearchFilter(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal column As Integer)
        With spread.ActiveSheet
            Call SprSearchShow(spread, spread.ActiveSheetIndex, column, .ColumnHeader.Cells(0, column).Text, 0, New SelectedCellHandler(AddressOf Me.Spread_SelectedCellHandler))
        End With
    End Sub

    Private Sub cmbBuCode_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbBuCode.SelectedValueChanged
        ' LoadRun keeps the sub-department list from being reloaded while the form is still
        ' setting up its combos.
        If LoadRun Then SebuCodeLoad()
    End Sub

    Private Sub btnDestruction_Click(sender As Object, e As EventArgs) Handles btnDestruction.Click
        Dim poClass As Object = Nothing
        ' The class is created from the DLL by name and the method is called late-bound, so a
        ' wrong DLL, class or method name fails only at run time.
        poClass = DllReflection("pelnodexEMRDestruction.dll", "clsEMRDestruction")
        CallByName(poClass, "emrDestructionList", CallType.Method, _mUsrR, BasePath)
    End Sub

    Private Sub btnSignPad_Click(sender As Object, e As EventArgs) Handles btnSignPad.Click

        Dim img1 As Image
        Dim br As Byte() = clsSign.GetSignBuffer

        ' When the pad returns no buffer, the current signature is kept. A new image is stored in
        ' the database only by the next save.
        If br IsNot Nothing Then
            img1 = ImgLoad(br)

            If Me.imgSign.Image IsNot Nothing Then
                Me.imgSign.Image.Dispose()
                Me.imgSign.Image = Nothing
            End If

            Me.imgSign.Image = img1
        End If

    End Sub

    ''' <summary>
    ''' Reached through the XTabUser1 header button. Without a user it returns to the first tab.
    ''' Department defaults are loaded into both sheets and all form-rights controls, but only for
    ''' codes 1 to 99. Any other code, including none selected, loads nothing.
    ''' </summary>
    Private Sub btn기본권한_Click(sender As Object, e As EventArgs)
        If String.IsNullOrWhiteSpace(Trim(Me.txtUser?.Text)) Then
            Me.XTabUser1.SelectedTabPageIndex = 0
            Msg("사용자를 선택해주세요..!!")
            Exit Sub
        End If

        If Val(BuCode) >= 1 And Val(BuCode) <= 99 Then
            userAuthLoad("0", BuCode, True)
        End If
    End Sub

    Private Sub XTabUser1_CustomHeaderButtonClick(sender As Object, e As DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs) Handles XTabUser1.CustomHeaderButtonClick
        GetAllCustomHeaderButton(sender, e)
    End Sub

    Private Sub XTabUser3_CustoxtmHeaderButtonClick(sender As Object, e As DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs) Handles XTabUser3.CustomHeaderButtonClick
        GetCustomHeaderButton(sender, e)
    End Sub

    Private Sub GetAllCustomHeaderButton(sender As Object, e As DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs)
        If e.Button.Caption = "전체기본권한적용" Then
            btn기본권한_Click(sender, e)
        End If
    End Sub

    Private Sub GetCustomHeaderButton(sender As Object, e As DevExpress.XtraTab.ViewInfo.CustomHeaderButtonEventArgs)
        ' Captions choose the action. The arrow buttons always act on User서식1, while delete goes
        ' to the control of the selected XTabUser3 page.
        If e.Button.Caption = "기본권한적용" Then
            userAuthLoad("0", BuCode, False)
        ElseIf e.Button.Caption = "↑" Then
            User서식1.위로이동ToolStripMenuItem_Click(sender, e)
        ElseIf e.Button.Caption = "↓" Then
            User서식1.아래로이동ToolStripMenuItem_Click(sender, e)
        ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            Select Case Xtab3
                Case "서식권한" : User서식1.삭제ToolStripMenuItem_Click(sender, e)
                Case "제증명권한" : User제증명관리1.삭제ToolStripMenuItem_Click(sender, e)
                Case "공통서식권한" : User공통서식관리1.삭제ToolStripMenuItem_Click(sender, e)
            End Select
        End If
    End Sub

    Private Sub User서식조회1_ClickedFormInserRowAdd(ByVal Form As String, FormName As String) Handles User서식조회1.ClickedFormInserRowAdd
        ' The chosen form is added to the rights control of the selected XTabUser3 page. Other
        ' captions ignore it.
        Select Case Xtab3
            Case Is = "서식권한"
                User서식1.InsertRow(Form, FormName)
            Case Is = "제증명권한"
                User제증명관리1.InsertRow(Form, FormName)
            Case Is = "공통서식권한"
                User공통서식관리1.InserRow(Form, FormName)
        End Select
    End Sub

    Private Sub xTabUser2_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XTabUser2.SelectedPageChanged
        ' Every page switch reloads the user list.
        ListLoad()
    End Sub

    Private Sub btn비밀번호변경이력_Click(sender As Object, e As EventArgs) Handles btn비밀번호변경이력.Click
        Dim cls As New clsBojo
        cls.ShowPwdChgHis(_mUsrR)
    End Sub

    Private Sub btnFixedFormAuth_Click(sender As Object, e As EventArgs) Handles btnFixedFormAuth.Click
        Dim poClass As Object = Nothing
        poClass = DllReflection("pelnodexCommonForm.dll", "clsCForm")
        CallByName(poClass, "FixedFormAuthOpen", CallType.Method, _mUsrR)
    End Sub

    Private Sub btnProgramLog_Click(sender As Object, e As EventArgs) Handles btnProgramLog.Click
        Dim poClass As Object = Nothing
        poClass = DllReflection("pelnodexLogin.dll", "clsProgramLog")
        CallByName(poClass, "callProgramLog", CallType.Method, _mUsrR)
    End Sub

End Class
