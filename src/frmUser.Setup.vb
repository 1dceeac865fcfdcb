' Code for a user-account setup form: it resets the editor controls, fills the department and
' sub-department combos from database queries, keeps a signature image on a bitmap held in img,
' opens helper windows chosen by button tag, and toggles check columns in the user spreads. Load
' sets tab visibility from WSREC settings, fills the department combo and the fixed part and
' reading items, and creates the first drawing bitmap. Picking a department, by closing the
' drop-down while LoadRun is set or by pressing Enter, runs SebuCodeLoad, which picks the
' sub-department source from BuCode. img.bit and img.g are shared by loading, clearing and
' resetting the sign, and newID is left True by both userClear and Load.
Imports pelnodexCalculateStructure.classMsvc
Imports pelnodexCalculateStructure.classCmms


Imports pelnodexModels.Models
Imports pelnodexModels.EmrFormModels

Imports pelnodexModels.CppModels
Imports pelnodexModels.ComboModels

Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread

Imports System.Drawing.Imaging

Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType


Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Puts every editor control back to a blank state for entering a user; passing True also hides
    ''' the form-management tab and returns the tab strips to their first page.
    ''' </summary>
    Private Sub userClear(Optional cUser As Boolean = False) 'Optional cUser는 현재 선택사용자

        txtUser.Text = ""
        txtUser.Tag = ""

        txtPass.Text = ""
        ' The password box is disabled and grayed, and cmdChange is disabled below, so after a
        ' clear the password cannot be changed until other code enables them again.
        txtPass.Enabled = False
        txtPass.BackColor = Color.Gray

        txtName.Text = ""

        cmbBuCode.SelectedIndex = -1
        cmbSebuCode.SelectedIndex = -1

        cmbPart.Text = ""

        dtpYmd.Value = Date.Today
        ' Same far-future default stop date that frmUser_Load sets.
        dtpJungji.Text = "9998-12-31"

        txtCertId.Text = ""
        txtCertDN.Text = ""
        csCombo.SelectedValue(cmbReading, 0) = ""

        txtMeditongId.Text = ""

        ' Disposes the current sign and leaves a fresh white bitmap sized to the picture box.
        imgReset()

        cmdChange.Enabled = False

        User제증명관리1.UserClear()
        User공통서식관리1.UserClear()
        '2020 03 26 추가
        User서식1.UserClear()

        '새로운 사용자의 경우
        If cUser Then
            Tab서식관리.PageVisible = False
            ClearTab()
        End If

        cmdSave.Enabled = True

        txtPreID.Text = ""
        txtPrePwd.Text = ""

        ' Sheets 0 and 1 are both emptied of data and rows, so sprUserAuth must have at least two
        ' sheets, and the first is made active again.
        With sprUserAuth
            For i As Integer = 0 To 1
                .Sheets(i).ClearRange(0, 0, .Sheets(i).RowCount, .Sheets(i).ColumnCount, True)
                .Sheets(i).RowCount = 0
            Next
            .ActiveSheetIndex = 0
        End With

        newID = True
    End Sub
    Private Sub ClearTab()
        '첫번째 탭으로 이동
        XTabUser1.SelectedTabPageIndex = 0
        XTabUser2.SelectedTabPageIndex = 0
        XTabUser3.SelectedTabPageIndex = 0
    End Sub

    ''' <summary>
    ''' Any frmUserBase already open is closed before a new one is shown modally at the top-left
    ''' corner, so only one stays open.
    ''' </summary>
    Private Sub baseAuthAdd()
        Dim frmBaseAuth As New frmUserBase

        If FormActing("frmUserBase") Then
            Application.OpenForms("frmUserBase")?.Close()
        End If

        frmBaseAuth.Left = 0
        frmBaseAuth.Top = 0
        frmBaseAuth.ShowDialog()
    End Sub
    Private Sub certManagementShow() '대빵공인인증에 가기위해
        ' The class is loaded by reflection and CMSCertManagement is called late-bound, so its
        ' signature is only checked at run time.
        DllReflection("cspEMRAuth.dll", "clsEMRAuth").CMSCertManagement(myCon, WSREC, WKSREC, Application.StartupPath)

    End Sub
    Private Sub userBatchAuthAdd()
        Dim frmUserAuthBatch As New frmUserBatchAuth

        If FormActing("frmUserBatchAuth") Then
            Application.OpenForms("frmUserBatchAuth")?.Close()
        End If

        frmUserAuthBatch.SetDesktopLocation(0, 0)
        ' firstSetting gets the current user record before the modal window opens.
        frmUserAuthBatch.firstSetting(_mUsrR)
        frmUserAuthBatch.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both the id and the password are trimmed, so surrounding spaces never reach passwordChange,
    ''' and a blank value in either box does nothing.
    ''' </summary>
    Private Sub cmdChange_Click(sender As Object, e As EventArgs) Handles cmdChange.Click
        Dim userId = Trim(txtUser.Text)

        If Trim(userId) = "" Then Exit Sub

        Dim userPwd = Trim(txtPass.Text)

        If Trim(userPwd) = "" Then Exit Sub

        passwordChange(userId, userPwd)

    End Sub
    Private Sub cmdEnd_Click(sender As Object, e As EventArgs) Handles cmdEnd.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the sign picture with an image file chosen by the user; any failure, cancel
    ''' included, is swallowed and the old picture stays.
    ''' </summary>
    Private Sub cmdSign_Click(sender As Object, e As EventArgs) Handles cmdSign.Click

        Dim OpenFileDialog As New OpenFileDialog()

        Try

            With OpenFileDialog

                .Title = "사인 등록"       '대화상자의 제목
                .Filter = "Picture (*.jpg, *.jpeg, *.png)|*.jpg;*.jpeg;*.png"
                .FileName = "등록할 사인을 선택하세요.!!"

                ' If the dialog is cancelled, FileName keeps the placeholder text, so reading it
                ' throws and the empty Catch leaves the current sign image unchanged.
                .ShowDialog()

                ' The chosen file is read into memory, so it is not kept open by the image.
                Dim newSign As Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(.FileName)))
                Dim oldSign As Image = imgSign.Image
                imgSign.Image = newSign
                ' A drawn sign is the drawing surface img.bit, which stays in use.
                If oldSign IsNot Nothing AndAlso oldSign IsNot img.bit Then oldSign.Dispose()
                imgSign.SizeMode = PictureBoxSizeMode.StretchImage
                imgSign.Refresh()

            End With

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmbBuCode_DropDownClosed(sender As Object, e As EventArgs) Handles cmbBuCode.DropDownClosed
        ' The drop-down only reloads sub-departments while LoadRun is set, whereas Enter in
        ' cmbBuCode_KeyDown always reloads and then moves focus on.
        If LoadRun Then
            SebuCodeLoad()
        End If
    End Sub

    Private Sub cmbBuCode_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbBuCode.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Enter
                SebuCodeLoad()
                cmbSebuCode.Focus()
        End Select
    End Sub

    Private Sub SebuCodeLoad()
        ' The old source is dropped first, so a branch that finds no rows leaves the combo empty
        ' rather than showing another department's codes.
        cmbSebuCode.DataSource = Nothing
        Dim nToday As String

        ' For the all-departments code "99" the combo holds one entry and the method returns
        ' before ClearJikgub, so cmbJikgub keeps its current items.
        If Trim(BuCode) = "99" Then
            '전부서의 경우
            Dim newComboItems As New Dictionary(Of String, String)

            newComboItems.Add("99", "99 전부서")

            cmbSebuCode.DataSource = New BindingSource(newComboItems, Nothing)
            cmbSebuCode.DisplayMember = "Value"
            cmbSebuCode.ValueMember = "Key"
            Exit Sub
        Else
            ' nToday, in yyyyMMdd form, is only used by the "06" branch.
            nToday = Format(Date.Today, "yyyyMMdd")
        End If

        ' Empties cmbJikgub for every code but "11"; the "11" branch below refills it after
        ' loading the stations.
        ClearJikgub()
        Select Case Trim(BuCode)
            Case "06"
                '할수없이 이코드 여기에
                modCommon.ComboJinchalSet(nToday, cmbSebuCode, False)
            Case "11"
                comboFromStation()
                AddJikgubItems()
            Case Else
                comboFromKt(BuCode)
        End Select

    End Sub
    ''' <summary>
    ''' Fills cmbSebuCode with wards from bsbase rows whose bsb_index is '1', after a leading "00"
    ''' entry for all wards.
    ''' </summary>
    Private Sub comboFromStation()
        Dim sSql As String
        Dim dt As DataTable

        sSql = " SELECT * FROM bsbase "
        sSql += " WHERE bsb_index = '1' "
        sSql += " ORDER BY bsb_station ASC"

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        ' With no rows the method returns before binding, leaving cmbSebuCode without a source.
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Exit Sub
        End If

        Dim newComboItems As New Dictionary(Of String, String)
        newComboItems.Add("00", "00  전 병동")

        For Each dRow As DataRow In dt.Rows

            Dim ComboValue As String
            Dim comboKey As String
            Dim newCode As String
            Dim newText As String

            newCode = Trim(dRow!bsb_station & "")
            newText = newCode & " " & Trim(dRow!bsb_stationname & "")

            comboKey = Trim(newCode & "")
            ComboValue = newText

            ' A repeated station code is skipped, so the first row for each code wins.
            If Not newComboItems.ContainsKey(comboKey) Then
                newComboItems.Add(comboKey, ComboValue)
            End If

        Next

        cmbSebuCode.DataSource = New BindingSource(newComboItems, Nothing)
        cmbSebuCode.DisplayMember = "Value"
        cmbSebuCode.ValueMember = "Key"

        dt = Nothing
    End Sub

    ''' <summary>
    ''' The three keys are "0", "" and "1", so the nurse item is the one whose selected value is the
    ''' empty string, distinct from the blank-looking "0" item.
    ''' </summary>
    Private Sub AddJikgubItems()
        Dim newComboItems As New Dictionary(Of String, String)

        newComboItems.Add("0", " ")
        newComboItems.Add("", "간호사")
        newComboItems.Add("1", "간호조무사")

        cmbJikgub.DataSource = New BindingSource(newComboItems, Nothing)
        cmbJikgub.DisplayMember = "Value"
        cmbJikgub.ValueMember = "Key"

    End Sub
    Private Sub ClearJikgub()
        If BuCode <> "11" Then
            cmbJikgub.DataSource = New BindingSource(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Loads sub-departments from kt rows whose code starts with "19" and whose kt_kita equals
    ''' ktKita; the key is characters 3 and 4 of kt_code, so "1903" gives key "03" shown as "03
    ''' name".
    ''' </summary>
    Private Sub comboFromKt(ktKita As String)

        Dim dt As DataTable
        Dim sSql As String

        Dim newComboItems As New Dictionary(Of String, String)

        sSql = " SELECT MID(kt_code, 3, 2) AS sebucode, kt_myung FROM kt "
        sSql += " WHERE LEFT(kt_code,  2) = '19' "
        ' ktKita is escaped with MySqlHelper before being placed in the quoted SQL literal.
        sSql += String.Format(" AND kt_kita = '{0}' ", MySql.Data.MySqlClient.MySqlHelper.EscapeString(ktKita & ""))
        sSql += " ORDER BY kt_code ASC "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            newComboItems = New Dictionary(Of String, String) From {
                {"99", "99 전부서"}
            }
        Else
            For Each dRow As DataRow In dt.Rows
                ' Codes are added without a ContainsKey check, and Dictionary.Add raises
                ' ArgumentException on a repeated key.
                newComboItems.Add(Trim(dRow!sebuCode & ""), Trim(dRow!sebuCode & "") & " " & Trim(dRow!kt_myung & ""))
            Next
        End If

        cmbSebuCode.DataSource = New BindingSource(newComboItems, Nothing)
        cmbSebuCode.DisplayMember = "Value"
        cmbSebuCode.ValueMember = "Key"

        If ktKita <> "" Then
            ' 함께 사용되는 키워드
            Dim nIdx As Integer

            ' FindString matches the first item whose display text starts with ktKita and returns
            ' -1 when none does, which leaves nothing selected; since each text begins with its
            ' code, ktKita "03" selects the "03 ..." item.
            nIdx = cmbSebuCode.FindString(ktKita)

            cmbSebuCode.SelectedIndex = nIdx
        End If

        dt = Nothing

    End Sub

    Private Sub cmbSebuCode_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbSebuCode.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Enter
                cmdSave.Focus()
        End Select

    End Sub

    Private Sub cmdSignClear_Click(sender As Object, e As EventArgs) Handles cmdSignClear.Click
        imgReset()
    End Sub
    ''' <summary>
    ''' Disposes the drawing surface, its bitmap and any separate displayed image, then builds a new
    ''' white bitmap matching the picture box size; the box itself is left with no image, and errors
    ''' are ignored.
    ''' </summary>
    Private Sub imgReset()
        Try
            Dim oldSign As Image = imgSign.Image
            imgSign.Image = Nothing
            If img.g IsNot Nothing Then img.g.Dispose()
            If img.bit IsNot Nothing Then img.bit.Dispose()
            ' Checked against img.bit before it is replaced, so a drawn sign that is the drawing
            ' bitmap is not disposed twice.
            If oldSign IsNot Nothing AndAlso oldSign IsNot img.bit Then oldSign.Dispose()
            img.bit = Nothing
            img.bit = New Bitmap(imgSign.Width, imgSign.Height)
            img.g = Graphics.FromImage(img.bit)
            img.g.Clear(Color.White)
        Catch
        End Try
    End Sub

    Private Sub frmUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If WSREC.Setup153 = "Y" Then
            Tab서식권한.PageVisible = True
        Else
            Tab서식권한.PageVisible = False
        End If

        '2021 05 06 json환경 설정 파일에서 set하자
        If WSREC.UseCommonForm Then
            Tab공통서식권한.PageVisible = True
        Else
            Tab공통서식권한.PageVisible = False

        End If

        buCodeLoad()

        TextTitleUserIDorName(UserID)

        With cmbPart
            .Items.Add("0 일반사용자")
            .Items.Add("8 일반관리자")
            .Items.Add("9 관리자")
        End With

        '열람권한부여-> 근거리무선통신기록
        csCombo.ItemsAdd(cmbReading, "0 일반사용자", "")
        csCombo.ItemsAdd(cmbReading, "9 관리자", "9")


        dtpYmd.Value = Date.Today
        dtpJungji.Text = "9998-12-31"

        'Tab 첫번째
        XTabUser1.SelectedTabPageIndex = 0
        XTabUser2.SelectedTabPageIndex = 0
        XTabUser3.SelectedTabPageIndex = 0

        ' Trim(WSREC.Setup31) < "2" is a string comparison, so "", "0", "1" and also "10" pass
        ' while "2" does not.
        If UCase(WSREC.Setup30) = "Y" And Trim(WSREC.Setup31) < "2" Then
            lblCertDN.Visible = True
            txtCertDN.Visible = True
            cmdCert.Visible = True
        End If

        ' This first 100 by 100 bitmap is replaced by one sized to imgSign whenever imgReset runs.
        img.bit = New Bitmap(100, 100)
        img.g = Graphics.FromImage(img.bit)
        img.g.Clear(Color.White)

        SpreadSetCursor(Me)

        If WSREC.preCheckUsing And Trim(WSREC.preCheckSite) = "3" Then
            pnlPreCheck.Visible = True
        End If

        User서식1.mUsrR = _mUsrR
        User제증명관리1.mUsrR = _mUsrR
        User공통서식관리1.mUsrR = _mUsrR

        ' The match is exact and case-sensitive on the id.
        If _mUsrR.ID = "ADMINISTRATOR" Then
            FreePassUser(True)
        End If

        newID = True

    End Sub

    ''' <summary>
    ''' Fills cmbBuCode from kt codes starting with "18", leaving out codes ending in "00"; "1806"
    ''' becomes key "06" with text "06 name", and with no rows the combo is left as it was.
    ''' </summary>
    Private Sub buCodeLoad()
        Dim sSql As String
        Dim dt As DataTable
        Dim ComboItems As Dictionary(Of String, String)

        sSql = " SELECT MID(kt_code, 3, 2) AS bucode, kt_myung FROM kt "
        sSql += " WHERE LEFT(kt_code, 2) = '18' "
        sSql += " AND right(kt_code,2) <> '00'"
        sSql += " ORDER BY kt_code ASC "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            ComboItems = New Dictionary(Of String, String)
            Dim Value As String
            Dim Key As String
            Dim ncode As String
            Dim ntext As String

            For Each dRow As DataRow In dt.Rows

                ncode = Trim(dRow!buCode & "")
                ntext = Trim(dRow!buCode & "") & " " & Trim(dRow.Item("kt_myung") & "")

                Key = Trim(ncode & "")
                Value = ntext

                ComboItems.Add(Key, Value)

            Next

            cmbBuCode.DataSource = New BindingSource(ComboItems, Nothing)
            cmbBuCode.DisplayMember = "Value"
            cmbBuCode.ValueMember = "Key"
        End If

        dt = Nothing
    End Sub

    Private Sub frmUser_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' The logout record is written before the form disposes itself.
        LoginLogInsert_Out(LogAuto, _mUsrR, PGNAME)
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Chooses the action from the clicked button's Tag; the Tag is an Object compared late-bound
    ''' with integers, and no branch handles tag 2.
    ''' </summary>
    Private Sub mnuButtonClick(sender As Object, e As EventArgs) Handles mnuButton1.Click, mnuButton2.Click, mnuButton3.Click, mnuButton4.Click, mnuButton5.Click, btnLoginAccList.Click

        Dim bTag As Object = DirectCast(sender, ButtonItem).Tag

        If bTag = 0 Then
            baseAuthAdd()
        ElseIf bTag = 1 Then
            userBatchAuthAdd()
        ElseIf bTag = 3 Then
            loginLogShow()
        ElseIf bTag = 4 Then
            authLogShow()
        ElseIf bTag = 5 Then
            employeeAdd()
        ElseIf bTag = 6 Then
            loginAccLogShow()
        End If

    End Sub

    Private Sub loginLogShow()
        DllReflection("pelnodexLogin.dll", "clsLogin").loginLogList(WSREC, myCon, txtUser.Text)

    End Sub
    Private Sub loginAccLogShow()
        DllReflection("pelnodexLogin.dll", "clsLogin").loginAccLogList(_mUsrR)

    End Sub

    Private Sub authLogShow()
        Dim userId As String
        Dim userName As String

        userId = Trim(txtUser.Text)

        ' With no user id shown there is nothing to look up, so the history window is not opened.
        If Trim(userId) = "" Then
            '선택없을때는 아무것도 하지 말자.
            Exit Sub
        End If

        userName = Trim(txtName.Text)

        Dim f = Application.OpenForms("frmUserAuthHistory")

        ' An already open history window is restored and brought forward instead of opening a
        ' second one.
        If f IsNot Nothing Then
            f.WindowState = FormWindowState.Normal
            f.Activate()
            Exit Sub
        End If

        Dim frmUserAuthLog = New frmUserAuthHistory() With {
            .Left = 0,
            .Top = 0
            }

        ' The window is only shown when FirstSetting returns True.
        If frmUserAuthLog.FirstSetting(userId, userName) Then
            frmUserAuthLog.Show()
        End If

    End Sub

    Private Sub sprUserAuth_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprUserAuth.ButtonClicked
        CheckEvent(e.Row, e.Column)

    End Sub

    Private Sub sprUserAuth_CellClick(sender As Object, e As CellClickEventArgs) Handles sprUserAuth.CellClick

        ' Only header clicks toggle a whole column; ordinary cell clicks are ignored here.
        If e.ColumnHeader = False Then Exit Sub

        With sprUserAuth.ActiveSheet

            Select Case e.Column
                Case .Columns("전체").Index, .Columns("조회").Index,
                 .Columns("입력").Index, .Columns("수정").Index,
                 .Columns("삭제").Index, .Columns("인쇄").Index

                    ' The header cell Tag keeps the column state: tag "" sets each checkbox cell
                    ' to True and stores "1", the next click sets them False and clears the tag,
                    ' and CheckEvent runs for each changed row as a single click would.
                    Dim chk As String = Trim(.ColumnHeader.Cells(0, e.Column).Tag)
                    .ColumnHeader.Cells(0, e.Column).Tag = IIf(chk = "1", "", "1")

                    For ri As Integer = 0 To .RowCount() - 1
                        If Not TypeOf .Cells(ri, e.Column).CellType Is TextCellType Then
                            .Cells(ri, e.Column).Value = IIf(chk = "1", False, True)
                            CheckEvent(ri, e.Column)
                        End If
                    Next ri

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Reacts to the checkbox in column 0, ignoring header rows and rows with an empty 부서코드.
    ''' </summary>
    Private Sub sprUserList_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprUserList1.ButtonClicked, sprUserList2.ButtonClicked

        Dim mChecked As Boolean
        Dim sBuCode As String

        Dim sp As FpSpread = DirectCast(sender, FpSpread)

        If e.Row < 0 Then Exit Sub

        With sp.ActiveSheet
            Select Case e.Column
                Case 0  '선택
                    mChecked = False

                    If .Cells(e.Row, e.Column).Value = True Then
                        mChecked = True
                    End If

                    sBuCode = Trim(.CellX(e.Row, "부서코드").Value)
                    If Trim(sBuCode) = "" Then Exit Sub

                    subItemChecked(sp, sp.ActiveSheetIndex, e.Row, sBuCode, mChecked)

            End Select
        End With

    End Sub

    ''' <summary>
    ''' Hides or shows the rows just below sRow that share its 부서코드, comparing trimmed text without
    ''' case and stopping at the first row with another code; with row 2 as "A1", rows 3 and 4 as
    ''' "A1" and row 5 as "B2", only rows 3 and 4 change.
    ''' </summary>
    Private Sub subItemChecked(sprObj As FpSpread, nSheet As Integer, sRow As Integer, seekBu As String, nChecked As Boolean)

        ' The last row is read from the active sheet while rows are changed on sheet nSheet, which
        ' match because the caller passes ActiveSheetIndex.
        Dim lastRow As Integer = sprObj.ActiveSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data)

        sprObj.SuspendLayout()
        With sprObj.Sheets(nSheet)

            For ix2 As Integer = sRow + 1 To lastRow
                If UCase(Trim(.Cells(ix2, .Columns("부서코드").Index).Text)) <> UCase(seekBu) Then
                    Exit For
                Else
                    If nChecked Then
                        .Rows(ix2).Visible = False
                    Else
                        .Rows(ix2).Visible = True
                    End If
                End If

            Next
        End With

        sprObj.ResumeLayout()

    End Sub


End Class
