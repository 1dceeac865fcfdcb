' A user control for ward master settings that shows two groups of checkboxes, one for 양방 and one
' for 한방, each keyed by a setting name. The constructor builds the name-to-checkbox maps that the
' loader depends on. Load_ActingSetting clears every box, then reads the base list rows with
' bl_gubun 'ACT' and splits each bl_myung on commas. For each name in the list, it checks the
' matching box in the group chosen by bl_code.
Imports DevComponents.DotNetBar.Controls
Imports pelnodexCalculateStructure
Imports pelnodexModCommon.BaseListData
Imports pelnodexModels
Imports pelnodexModComSpread

Partial Public Class UserMS병동
    Inherits System.Windows.Forms.UserControl
    Implements IMasterSetting

    Public Sub New()
        InitializeComponent()
        TextView1.EventControls(Me)

        ' This must run before Load_ActingSetting, which indexes the maps by name.
        SetDictionary()

        Call modComSpread.SpreadSetCursor(Me)
    End Sub

    ''' <summary>
    ''' The keys must exactly match the names stored in bl_myung for code 양방.
    ''' </summary>
    Dim dicChkActing As New Dictionary(Of String, CheckBoxX)
    Dim dicChkActingH As New Dictionary(Of String, CheckBoxX)
    ''' <summary>
    ''' When the mouse enters a control, TextView1 shows the text that TextInjecter1 holds for that
    ''' control.
    ''' </summary>
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim ms = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = ms
    End Sub
    Private Sub SetDictionary()
        dicChkActing.Add("투약", chkToyak)
        dicChkActing.Add("주사", chkJusa)
        dicChkActing.Add("물리치료", chkMulri)
        dicChkActing.Add("처치", chkCheochi)
        dicChkActing.Add("검사", chkGumsa)
        dicChkActing.Add("방사선", chkBangsa)
        dicChkActing.Add("기타", chkEtc)
        dicChkActing.Add("검사부서제외", chkGumsa_bu)
        dicChkActing.Add("물리치료부서제외", chkMulri_bu)
        dicChkActing.Add("방사선부서제외", chkBangsa_bu)

        dicChkActingH.Add("투약", chkHToyak)
        dicChkActingH.Add("시술", chkHSisul)
        dicChkActingH.Add("기타", chkHEtc)
    End Sub
    Private Sub Load_ActingSetting()
        ' Resetting first leaves unchecked any name missing from the stored rows.
        dicChkActing.Values.ToList.ForEach(Sub(x) x.Checked = False)
        dicChkActingH.Values.ToList.ForEach(Sub(x) x.Checked = False)
        chkNotUsed.Checked = False
        chkHNotUsed.Checked = False

        Dim blList = GetList("bl_gubun, bl_code, bl_myung", $"AND bl_gubun = 'ACT' ORDER BY bl_gubun, bl_code")
        If blList.Count > 0 Then
            For Each bl In blList
                Select Case bl.gubun
                    Case "ACT"
                        ' For example, "투약,사용안함" under 양방 checks chkToyak and chkNotUsed.
                        Dim myungAry = Split(bl.myung, ",")
                        Select Case bl.code
                            Case "양방", "한방"
                                For Each myung In myungAry
                                    If myung = "사용안함" Then
                                        If bl.code = "양방" Then
                                            chkNotUsed.Checked = True
                                        Else
                                            chkHNotUsed.Checked = True
                                        End If
                                        Continue For
                                    End If
                                    If bl.code = "양방" Then
                                        ' Any name other than 사용안함 must be a key here, or the
                                        ' indexer throws KeyNotFoundException.
                                        dicChkActing(myung).Checked = True
                                    Else
                                        dicChkActingH(myung).Checked = True
                                    End If
                                Next
                        End Select
                End Select
            Next
        End If

    End Sub


End Class
