' Handles the user-management commands for this form. One button handler picks save, delete,
' cancel or certificate management from the clicked button's Tag. The UserID and UserName setters
' push the current user into three embedded permission controls, so their saves and deletes act on
' the same user as the form. After a successful save or delete, Resetting clears the inputs and
' reloads the list. IDSeek and IDExists look up a user id in the member table.
Imports FarPoint.Win.Spread
Imports pelnodexControls
Imports pelnodexModCommon
Imports pelnodexModels
Imports pelnodexModComSpread
Imports ConvenientLib
Imports FarPoint.Win
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports MySql.Data.MySqlClient


Partial Public Class frmUser
    Inherits DevComponents.DotNetBar.OfficeForm

    Public PGNAME As String = "사용자관리"
    Private LoadRun As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub


    Private ReadOnly Property BuCode As String
        Get
            Return cmbBuCode.SelectedValue
        End Get
    End Property

    Private ReadOnly Property SvListBu() As SheetView
        Get
            Return sprUserList2.ActiveSheet
        End Get
    End Property


    Private ReadOnly Property Xtab3 As String
        Get
            Return XTabUser3.SelectedTabPage.Text
        End Get
    End Property

    ''' <summary>
    ''' Shows or hides the first custom header button of XTabUser1.
    ''' </summary>
    Private WriteOnly Property XAllTabbtn As Boolean
        Set(value As Boolean)
            CType(XTabUser1.CustomHeaderButtons(0), EditorButton).Visible = value
        End Set
    End Property

    Private WriteOnly Property XTabbtn As Boolean
        Set(value As Boolean)
            CType(XTabUser3.CustomHeaderButtons(0), EditorButton).Visible = value
            CType(XTabUser3.CustomHeaderButtons(1), EditorButton).Visible = value
        End Set
    End Property

    ''' <summary>
    ''' The getter trims the text box. The setter also copies the raw value into each permission
    ''' control's uID.
    ''' </summary>
    Private Property UserID As String
        Get
            Return Trim(txtUser.Text)
        End Get
        Set(value As String)
            txtUser.Text = value
            User공통서식관리1.uID = value
            User제증명관리1.uID = value

            User서식1.uID = value
        End Set
    End Property

    Private Property UserName As String
        Get
            Return Trim(txtName.Text)
        End Get
        Set(value As String)
            txtName.Text = value
            User제증명관리1.uName = value
            User공통서식관리1.uName = value
            User서식1.uName = value
        End Set
    End Property

    Private Sub cmdButton_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click, cmdDel.Click, cmdSave.Click, cmdCertMng.Click
        Dim btn = CType(sender, DevComponents.DotNetBar.ButtonX)
        Dim sToday As String = Format(Date.Today, "yyyyMMdd")
        ' Assigning the text boxes back through the properties refreshes the ids held by the
        ' permission controls before any branch uses them.
        UserID = txtUser.Text
        UserName = txtName.Text

        ' Tag 0 saves, 1 deletes, 2 cancels by clearing and reloading for today, and 4 opens
        ' certificate management.
        Select Case btn.Tag
            Case 0
                If String.IsNullOrWhiteSpace(UserID) Then
                    Msg("사용자를 입력해주세요..!!", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If

                If Msg("사용자정보, 서식권한, 제증명권한, 공통서식권한 한번에 저장됩니다, 저장하시겠습니까?", MessageBoxButtons.YesNo, 2, "") <> System.Windows.Forms.DialogResult.Yes Then Exit Sub


                ' Save stays disabled while the saves run. It is re-enabled when userSave fails or
                ' after the reset.
                cmdSave.Enabled = False

                If Not userSave() Then
                    cmdSave.Enabled = True
                    Exit Sub
                End If

                ' The permission saves run only after userSave returns True, and their results are
                ' not checked.
                User서식1.usersSave()
                User제증명관리1.UsersSave()
                User공통서식관리1.UsersSave()

                Resetting()
                cmdSave.Enabled = True
            Case 1
                ' The delete target depends on the selected tabs. "일반사항" deletes the user record,
                ' and otherwise the selected XTabUser3 page decides which permission set is
                ' removed.
                Select Case XTabUser1.SelectedTabPage.Text
                    Case "일반사항"
                        If Not userDelete() Then Exit Sub
                        Resetting()
                    Case Else
                        Select Case XTabUser3.SelectedTabPage.Text
                            Case "서식권한"
                                If Not User서식1.UserDelete(False, Nothing) Then Exit Sub
                                Resetting()

                            Case "제증명권한"
                                If Not User제증명관리1.UserDelete(False, Nothing) Then Exit Sub
                                Resetting()
                            Case "공통서식권한"
                                If Not CBool(User공통서식관리1.UserDelete()) Then Exit Sub
                                Resetting()
                            ' Any other sub-tab deletes the user but reloads only the format list,
                            ' without clearing the inputs.
                            Case Else
                                If Not userDelete() Then
                                    Exit Sub
                                End If
                                FormatListLoad()
                        End Select


                End Select
            Case 2
                userClear(True)
                userLoad(sToday)

            Case 4
                certManagementShow()
        End Select

        ' Reached only when a branch did not exit early. It uses the trimmed id from the text box.
        TextTitleUserIDorName(UserID)

    End Sub

    Private Sub Resetting()
        userClear(True)
        ListLoad()
    End Sub

    ''' <summary>
    ''' Returns True when no member row matches, meaning the id is free. Otherwise it returns False
    ''' and fills the ByRef password and date values from the first row.
    ''' </summary>
    Private Function IDSeek(uID As String, Optional ByRef uPass As String = "", Optional ByRef inDate As String = "", Optional ByRef pwDate As String = "") As Boolean
        Dim qry As String
        Dim dt As DataTable


        qry = " SELECT * FROM member "
        ' If() turns a Nothing id into an empty string before escaping, and the escaped value is
        ' quoted inside the SQL text.
        qry = qry & " WHERE user_id = '" + MySqlHelper.EscapeString(If(uID, "")) + "' "

        dt = My_SELECT(myCon, qry, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            IDSeek = True
        Else
            Dim drr = dt.Select()
            ' Appending "" turns a DBNull column into an empty string before Trim.
            uPass = Trim(drr(0)("user_pass") & "")
            inDate = Trim(drr(0)("user_indate") & "")
            pwDate = Trim(drr(0)("user_pwdate") & "")
            IDSeek = False
        End If
        dt = Nothing

    End Function

    ''' <summary>
    ''' Unlike IDSeek, this returns True when the id is already present. It selects only a constant,
    ''' since only the row count matters.
    ''' </summary>
    Private Function IDExists(ID As String) As Boolean
        Dim qry As String = $"
        SELECT 1 FROM member 
        WHERE user_id = '{MySqlHelper.EscapeString(If(ID, ""))}'"

        Dim dt = My_SELECT(myCon, qry, WSREC.DBDir)
        Dim exists As Boolean = dt.Rows.Count > 0
        dt.Dispose()
        Return exists
    End Function
End Class
