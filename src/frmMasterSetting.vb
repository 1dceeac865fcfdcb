' An administrator settings form that keeps its tabs locked until a password is entered, except
' for the ADMINISTRATOR account, which is unlocked at construction. The Load event calls Load_Data
' on each settings control in CtrlList, and Save calls Save_Data on the same list inside one
' Transaction call. After saving, it invokes the caller's callback and reloads the controls.
' Search text is normalised and handed to FindTab together with the selected search mode.
Imports System.Text.RegularExpressions
Imports ConvenientLib
Imports pelnodexModCommon

Public Class frmMasterSetting
    Public LoadChk As Boolean
    Public MainParent As Object
    Private _ft As FindTab
    Private ReadOnly _onSave As Action
    Friend _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord
    Public LogAuto As Double
    Public PGNAME As String = "관리자설정"

    Private Structure NewProgramRecord

        Dim Idx As String

        Dim Code As String
        Dim Code1 As String
        Dim Code2 As String

        Dim Group As String
        Dim SGroup As String

        Dim Myung As String

        Dim Seq As Integer
        Dim GroupSeq As Integer
        Dim sGroupSeq As Integer

        Dim Remark As String
        Dim Han As String
        Dim Kind As String

        Dim disMenu As String
        Dim DisLogin As String

        Dim Etc1 As String
        Dim Etc2 As String
        Dim Etc3 As String
        Dim Etc4 As String
        Dim Etc5 As String

        Dim aAll As String
        Dim aSelect As String
        Dim aDelete As String
        Dim aInsert As String
        Dim aUpdate As String
        Dim aPrint As String

    End Structure

    ''' <summary>
    ''' Strips all whitespace and lowercases the box text, so " Ab c " becomes "abc" and a query of
    ''' only spaces counts as empty in FindTextControls.
    ''' </summary>
    Private ReadOnly Property Search As String
        Get
            Return Regex.Replace(txtSearch.Text, "\s+", "").Trim().ToLower()
        End Get
    End Property

    ''' <summary>
    ''' Single switch between the locked and unlocked states: locked shows only the password box,
    ''' and unlocked hides it and shows the search controls.
    ''' </summary>
    Private Sub EnableControls(enabled As Boolean)
        tabMaster.Enabled = enabled
        btnSave.Enabled = enabled
        btnRefresh.Enabled = enabled
        cmbSearch.Visible = enabled
        txtSearch.Visible = enabled
        txtPassword.Visible = Not enabled
    End Sub

    Private Sub txtPassword_TextChanged(sender As Object, e As EventArgs) Handles txtPassword.TextChanged
        ' Both sides are lowercased, so the match ignores case; nothing re-locks the form once it
        ' is unlocked.
        If txtPassword.Text.ToLower() = WSREC.PassWord.ToLower() Then
            EnableControls(True)
        End If
    End Sub

    Public Sub New(mUsrR As pelnodexVarSetup.clsVarSetup.userRecord, onSave As Action)
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _mUsrR = mUsrR
        ' The form starts locked; only the ADMINISTRATOR check below or a matching password
        ' unlocks it.
        EnableControls(False)
        TabControlsClear()

        If WSREC.ttsYn = True And WSREC.Setup146 = "C" Then
            tabMaster.Tabs.Item("tabi음성호출").Visible = True
        Else
            tabMaster.Tabs.Item("tabi음성호출").Visible = False
        End If

        ' UCase lets "administrator" in any casing match; that user also sees the development tab
        ' and skips the password.
        If UCase(mUsrR.ID) = "ADMINISTRATOR" Then
            tabMaster.Tabs.Item("tabi개발").Visible = True
            EnableControls(True)
        Else
            tabMaster.Tabs.Item("tabi개발").Visible = False
        End If

        SetComboBox()
        clsBaseList._mUsrR = mUsrR
        Me.Text = $"관리자설정[{mUsrR.ID}]"
        _ft = New FindTab(tabMaster)
        _onSave = onSave
    End Sub

    Private Sub TabControlsClear()
        tabMaster.SelectedTabIndex = 0
        TabPrint.SelectedTabIndex = 0
        TabLink.SelectedTabIndex = 0
    End Sub

    Private Sub frmMasterSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KeyPreview = True
        Load_Datas()
        LoadChk = True
    End Sub

    Private Sub frmMasterSetting_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtPassword.Focus()
    End Sub

    ''' <summary>
    ''' A new list is built on every access, always in this order, and Load_Datas, FindTextControls
    ''' and btnSave_Click each iterate it.
    ''' </summary>
    Public ReadOnly Property CtrlList As List(Of IMasterSetting)
        Get
            Return New List(Of IMasterSetting) From
                {
                    UserMS진료실, UserMS_원무과, UserMS병동, UserMS지원실, UserMS기타, UserMS_EMR서식, UserMS_청구, UserMS_실손보험청구, UserMS_공통서식,
                    UserMS_음성호출, UserMS_네임밴드, UserMS_정신과, UserMS_기간설정1, userMS_출력, UserMS_MediTong1, UserMS_통화매니저, UserMS_처방바코드1, UserMS_약봉지커스텀출력1, UserMS_공통항목
                }
        End Get
    End Property

    Private Sub Load_Datas()
        CtrlList.ForEach(Sub(ctrl) ctrl.Load_Data())
    End Sub

    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                FindTextControls()
        End Select
    End Sub

    Private Sub FindTextControls()
        ' Colours from a previous search are cleared first; an empty query then only resets every
        ' tab strip to its first page.
        CtrlList.ForEach(Sub(Controls) ResetControlColors(Controls))

        If String.IsNullOrWhiteSpace(Search) Then
            TabControlsClear()
            Return
        End If
        ' The index follows the order of the items added in SetComboBox: 0 all, 1 group boxes, 2
        ' excluding group boxes.
        Dim n = cmbSearch.SelectedIndex

        _ft.FindText(Search, n)
        txtSearch.Focus()
        txtSearch.SelectAll()
    End Sub

    Private Sub txtSearch_MouseClick(sender As Object, e As MouseEventArgs) Handles txtSearch.MouseClick
        txtSearch.SelectAll()
    End Sub

    Private Sub SetComboBox()
        cmbSearch.Items.Add("00 전체")
        cmbSearch.Items.Add("01 그룹박스")
        cmbSearch.Items.Add("02 그룹박스제외")
        cmbSearch.SelectedIndex = 0
    End Sub

    Private Sub ResetControlColors(ByVal container As Control)
        For Each c As Control In container.Controls
            ' Continue For also skips recursion, so neither a TextView nor anything inside it has
            ' its colours reset.
            If TypeOf c Is TextView Then Continue For
            c.BackColor = Nothing
            c.ForeColor = Nothing

            If c.HasChildren Then
                ResetControlColors(c)
            End If
        Next

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Every control's Save_Data runs within one Transaction call on myCon rather than in
        ' separate calls.
        Transaction(myCon, Sub()

                               CtrlList.ForEach(Sub(ctrl) ctrl.Save_Data())

                           End Sub, True)

        ' After saving, the callback runs only if one was given; base lists are then re-read and
        ' the controls reloaded so the form shows the stored values.
        _onSave?.Invoke()
        Msg("저장되었습니다.")

        modCommon.BaseListDataRead()
        Load_Datas()

        ' Views and the added tables are created only after the reload, so they run against the
        ' newly saved settings.
        Call New ViewManager().CreateViews()
        CreateTableUtils.AddTableCreateGumjin()
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Load_Datas()
    End Sub

    Private Sub frmMasterSetting_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The logout log entry is written with LogAuto before Dispose releases the form.
        LoginLogInsert_Out(LogAuto, _mUsrR, PGNAME)
        Dispose()
    End Sub

    Private Sub frmMasterSetting_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+Shift+A reaches the form even when a child control has focus, because Load sets
        ' KeyPreview.
        If e.Control AndAlso e.Shift AndAlso e.KeyCode = Keys.A Then
            DllRef(“elveNix.dll”, “clsBojo”, {}).ShowMasterSettingLog()
        End If
    End Sub

End Class
