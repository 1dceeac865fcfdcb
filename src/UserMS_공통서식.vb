' Loads and saves the common-form settings: which of eight built-in forms are in use, the sign pad
' and MMSE options, and the use flags and order of added forms kept in the makefixform table.
' Load_Data copies the stored values from BaseListR.공통서식사용여부 into the checkboxes and fills the
' added-form list. Save_Data writes them back through clsBaseList and stores each added form's
' position in makefixform.mff_etc2. The up/down buttons and NumSort rebuild the added-form list
' and carry check marks across by matching item text. The select-all box is kept in step with the
' list.
Imports ConvenientLib
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Public Class UserMS_공통서식 : Implements IMasterSetting
    ''' <summary>
    ''' Set only while chkAdCfAll_Click checks or unchecks the whole list, so ChkListBox_ItemCheck
    ''' leaves the select-all box alone during that bulk change.
    ''' </summary>
    Dim ChkAll As Boolean
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TextView1.EventControls(Me)
    End Sub
    ''' <summary>
    ''' Runs for whichever control the mouse enters and shows the multi-line text that TextInjecter1
    ''' holds for that control.
    ''' </summary>
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim MultiText As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = MultiText
    End Sub

    ''' <summary>
    ''' An empty stored cfUse means every built-in form is in use. Any other value switches to part
    ''' mode and fills the eight boxes from the stored flags.
    ''' </summary>
    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        '공통서식 사용여부 로드
        If BaseListR.공통서식사용여부.cfUse = "" Then
            chkCFAll.Checked = True
        Else
            SetCheckBoxChecked()
            chkCFPart.Checked = True
        End If
        '공통서식 기타 사용여부(사인패드, 기타 등등..) 로드
        SetGita()
        '신규 추가 리스트 로드
        SetNewAddCheckList()
    End Sub

    ''' <summary>
    ''' Writes four things in turn: the built-in form flags, the sign pad flag, the MMSE flag, and
    ''' each added form's use flag and position.
    ''' </summary>
    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        Dim bDefault As New Dictionary(Of Integer, Boolean)
        Dim sVal As String = Nothing
        Dim sUse As String = ""
        Dim sName As String = ""
        Dim colOrder As String
        '기본 공통서식 사용여부저장
        If chkCFAll.Checked = False Then
            ' Reads chkCF01 to chkCF08 in order, so the dictionary keys run from 1 to 8 and the
            ' values keep that order.
            For nCtrl As Integer = 1 To 8
                Dim ch = DirectCast(gb_cfPart.Controls($"chkCF0{nCtrl}"), DevComponents.DotNetBar.Controls.CheckBoxX)
                bDefault.Add(nCtrl, ch.Checked)
            Next
            Dim newArr = bDefault.Values.Select(Function(x) If(x = True, "1", "0")).ToArray
            ' When all eight are ticked, the value collapses to empty, the same as "use all".
            ' Otherwise it becomes space-separated flags, e.g. boxes 2 and 5 off gives "1 0 1 1 0
            ' 1 1 1".
            If Array.IndexOf(newArr, "0") = -1 Then sVal = "" Else sVal = Join(newArr, " ")
        End If
        ' When chkCFAll is checked, sVal is still Nothing, which VB compares equal to "". The
        ' CFuse row is then deleted, and Load_Data reads its absence as "use all".
        If sVal = "" Then
            clsBaseList.Delete("CFuse", "CFuse")
        Else
            clsBaseList.Replace("CFuse", "CFuse", "공통서식사용여부", sVal)
        End If

        If chkSignPad.Checked = True Then sVal = "1" Else sVal = "0"
        clsBaseList.Replace("CFSignPadUse", "CFSignPadUse", "공통서식사인패드", sVal)

        Dim sMuhak As String = ""

        If chkMuhak.Checked = True Then
            sMuhak = "1"
        Else
            sMuhak = "0"
        End If
        clsBaseList.Replace("CFMMSEMuhak", "CFMMSEMuhak", "MMSE무학점수가산", sMuhak)

        If ChkListBox.Visible = True Then
            ' Sorting first moves checked forms to the top, so the positions saved below put forms
            ' in use before unused ones.
            NumSort()
            For i As Integer = 0 To ChkListBox.Items.Count - 1
                ' Item text has the form "name - code", so index 1 is the form code used as the
                ' key. Index 0 is the shown name, including any "(X)" prefix.
                Dim splitData() As String = Split(ChkListBox.Items(i).Value, " - ")
                sName = splitData(1)
                If ChkListBox.Items(i).CheckState = CheckState.Checked Then
                    sUse = "1"
                Else
                    sUse = "0"
                End If
                ' Positions start at 1. The same number goes to clsBaseList and to mff_etc2, which
                ' SetNewAddCheckList later sorts by.
                colOrder = i + 1
                clsBaseList.Replace("CFuseAdd", sName, "공통서식사용여부", splitData(0), sUse, colOrder, Nothing, Nothing, Nothing)
                MakeFixUpdate(colOrder, sName)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Stores a form's list position in mff_etc2 for every makefixform row with that code. The code
    ''' is escaped before it is put into the SQL text.
    ''' </summary>
    Private Sub MakeFixUpdate(num As Integer, Code As String)
        Dim sSql As String

        sSql = $" UPDATE makefixform SET mff_etc2 = '{num}' WHERE mff_code = '{MySql.Data.MySqlClient.MySqlHelper.EscapeString(Code)}' "
        My_EXECUTE(myCon, sSql, WSREC.DBDir)

    End Sub
    ''' <summary>
    ''' Both option boxes share this handler. Only the box that has just become checked gets past
    ''' the first line, so each switch is handled once. Part mode enables the group and restores the
    ''' saved flags, while all mode clears the eight boxes, which Save_Data ignores anyway.
    ''' </summary>
    Private Sub chkCFPart_CheckedChanged(sender As Object, e As EventArgs) Handles chkCFPart.CheckedChanged, chkCFAll.CheckedChanged
        If sender.Checked = False Then Exit Sub
        gb_cfPart.Enabled = chkCFPart.Checked
        If chkCFPart.Checked = True Then
            SetCheckBoxChecked()
            Exit Sub
        End If
        chkCF01.Checked = False
        chkCF02.Checked = False
        chkCF03.Checked = False
        chkCF04.Checked = False
        chkCF05.Checked = False
        chkCF06.Checked = False
        chkCF07.Checked = False
        chkCF08.Checked = False
    End Sub
    Private Sub SetCheckBoxChecked()
        chkCF01.Checked = BaseListR.공통서식사용여부.Use낙상위험도평가도구
        chkCF02.Checked = BaseListR.공통서식사용여부.Use낙상사고발생보고서
        chkCF03.Checked = BaseListR.공통서식사용여부.Use욕창위험도평가기록지
        chkCF04.Checked = BaseListR.공통서식사용여부.Use통증평가기록지
        chkCF05.Checked = BaseListR.공통서식사용여부.UseMMSE
        chkCF06.Checked = BaseListR.공통서식사용여부.UseGDS
        chkCF07.Checked = BaseListR.공통서식사용여부.UseCDR
        chkCF08.Checked = BaseListR.공통서식사용여부.Use중증도판정도구
    End Sub
    ''' <summary>
    ''' A missing sign pad value shows as unchecked. A missing MMSE value leaves chkMuhak as it
    ''' already was.
    ''' </summary>
    Private Sub SetGita()
        If BaseListR.공통서식사용여부.cfSignPadUse IsNot Nothing Then
            If BaseListR.공통서식사용여부.cfSignPadUse = "1" Then
                chkSignPad.Checked = True
            Else
                chkSignPad.Checked = False
            End If
        Else
            chkSignPad.Checked = False
        End If
        If BaseListR.공통서식사용여부.cfMMSEMuhak IsNot Nothing Then
            If BaseListR.공통서식사용여부.cfMMSEMuhak = "1" Then
                chkMuhak.Checked = True
            Else
                chkMuhak.Checked = False
            End If
        End If

    End Sub
    Private Sub ChkListBox_DrawItem(sender As Object, e As ListBoxDrawItemEventArgs) Handles ChkListBox.DrawItem
        ' Items from rows whose mff_sayonggubun is "0" carry a "(X)" prefix, and those are drawn
        ' in red.
        Dim leftcode As String = Microsoft.VisualBasic.Left(e.Item, 3)

        If leftcode = "(X)" Then
            e.Appearance.ForeColor = Drawing.Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the added-form list from makefixform and ticks the forms whose stored use flag is
    ''' "1".
    ''' </summary>
    Private Sub SetNewAddCheckList()
        Dim sCount As Integer
        Dim tf As Boolean

        Dim sSql As String = ""
        Dim dt As DataTable

        ChkListBox.Items.Clear()

        ' Creates the table if it is absent, so the SELECT below always has a table to read.
        If TableExist(myCon, "", WSREC.DBDir, "makefixform", False) = False Then
            TableCreate(myCon, "", WSREC.DBDir, "makefixform")
        End If
        ' Once a saved order exists, rows sort by the stored position in mff_etc2. Before that,
        ' they sort by the number after the first character of the code, e.g. "F12" sorts as 12.
        ' GROUP BY gives one row per code.
        If Not BaseListR.공통서식사용여부.cfAddForm Is Nothing Then
            sSql = $" SELECT mff_code, mff_name, mff_sayonggubun FROM makefixform GROUP BY mff_code ORDER BY CAST(mff_etc2 AS SIGNED) "
            dt = My_SELECT(myCon, sSql, WSREC.DBDir)
        Else
            sSql = $" SELECT mff_code, mff_name, mff_sayonggubun FROM makefixform GROUP BY mff_code ORDER BY CAST(mid(mff_code, 2) AS SIGNED) "
            dt = My_SELECT(myCon, sSql, WSREC.DBDir)
        End If

        If Not dt.Rows.Count = 0 Then
            ChkListBox.Visible = True
            LblAdd.Visible = True
            For Each dr As DataRow In dt.Rows
                If dr("mff_sayonggubun") = "0" Then
                    ChkListBox.Items.Add("(X)" & dr("mff_name") & " - " & dr("mff_code"))
                Else
                    ChkListBox.Items.Add(dr("mff_name") & " - " & dr("mff_code"))
                End If
                sCount += 1
            Next
            If Not BaseListR.공통서식사용여부.cfAddForm Is Nothing Then
                Dim UseCFCnt As Integer = 0
                ' cfAddForm and cfAddUse are read with the same index, as pairs of code and flag.
                ' For each stored code, the inner loop finds the first list item with that code
                ' and ticks it only when the flag is "1". Example: three items and stored pairs
                ' A1/"1" and A2/"0" tick only A1, so the count of 1 does not equal 3 and the
                ' select-all box stays clear.
                For i As Integer = 0 To BaseListR.공통서식사용여부.cfAddForm.Count - 1
                    For idx As Integer = 0 To ChkListBox.ItemCount - 1
                        Dim FormID As String = BaseListR.공통서식사용여부.cfAddForm(i)

                        If BaseListR.공통서식사용여부.cfAddUse(i) = "1" Then
                            tf = True
                        Else
                            tf = False
                        End If

                        Dim splitdata() As String
                        splitdata = Split(ChkListBox.Items(idx).Value, " - ")

                        If FormID = splitdata(1) And tf = True Then
                            ChkListBox.Items(idx).CheckState = CheckState.Checked
                            UseCFCnt += 1
                            Exit For
                        End If
                    Next
                Next
                If ChkListBox.ItemCount = UseCFCnt Then
                    chkAdCfAll.Checked = True
                Else
                    chkAdCfAll.Checked = False
                End If
            End If
        Else
            ' With no added forms, every control that works on the list is hidden. Save_Data then
            ' skips the list because it is not visible.
            ChkListBox.Visible = False
            LblAdd.Visible = False
            chkAdCfAll.Visible = False
            btnUp.Visible = False
            btnDown.Visible = False
            btnNumSort.Visible = False
        End If
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        BtnUpDown(True)
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        BtnUpDown(False)
    End Sub
    ''' <summary>
    ''' Copies the item texts and the checked texts, swaps the selected item with its neighbour,
    ''' rebuilds the list and keeps the moved item selected. Example: [a, b, c] with c selected and
    ''' Up gives [a, c, b] with c selected at index 1.
    ''' </summary>
    Private Sub BtnUpDown(Up As Boolean)
        Dim UseCFCnt As Integer = 0
        Dim newList As New List(Of String)
        Dim oldList As New List(Of String)
        Dim checkedList As New List(Of String)

        With ChkListBox
            For i As Integer = 0 To .ItemCount - 1
                newList.Add(.Items(i).Value)
                If .Items(i).CheckState = CheckState.Checked Then checkedList.Add(.Items(i).Value)
            Next

            If Up = True Then
                ' Nothing moves at the top edge (Up) or the bottom edge (Down), or when nothing is
                ' selected. Check marks are still reapplied and the select-all box is recounted.
                If .SelectedIndex > 0 Then
                    Dim upfirst As String = newList(.SelectedIndex - 1)
                    Dim second As String = newList(.SelectedIndex)
                    For j As Integer = 0 To .ItemCount - 1
                        If j = .SelectedIndex Then
                            oldList.Add(upfirst)
                        ElseIf j = .SelectedIndex - 1 Then
                            oldList.Add(second)
                        Else
                            oldList.Add(newList(j))
                        End If
                    Next
                    ' Clearing drops all check marks. They are reapplied below from the check
                    ' marks held before the move.
                    .Items.Clear()
                    For k As Integer = 0 To oldList.Count - 1
                        .Items.Add(oldList(k))
                        If second = oldList(k) Then
                            .SelectedItem = .Items(k)
                        End If
                    Next
                End If
            Else
                If .SelectedIndex >= 0 AndAlso .SelectedIndex < .ItemCount - 1 Then
                    Dim downfirst As String = newList(.SelectedIndex + 1)
                    Dim second As String = newList(.SelectedIndex)
                    For j As Integer = 0 To .ItemCount - 1
                        If j = .SelectedIndex Then
                            oldList.Add(downfirst)
                        ElseIf j = .SelectedIndex + 1 Then
                            oldList.Add(second)
                        Else
                            oldList.Add(newList(j))
                        End If
                    Next

                    .Items.Clear()
                    For k As Integer = 0 To oldList.Count - 1
                        .Items.Add(oldList(k))
                        If second = oldList(k) Then
                            .SelectedItem = .Items(k)
                        End If
                    Next
                End If
            End If
        End With
        ' Check marks are restored by item text. Each text holds its code, and GROUP BY gives one
        ' row per code.
        For idx As Integer = 0 To ChkListBox.ItemCount - 1
            If checkedList.Contains(ChkListBox.Items(idx).Value) Then
                ChkListBox.Items(idx).CheckState = CheckState.Checked
                UseCFCnt += 1
            End If
        Next

        If ChkListBox.ItemCount = UseCFCnt Then
            chkAdCfAll.Checked = True
        Else
            chkAdCfAll.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Keeps the select-all box in step with single clicks: unticking any item clears it, and
    ''' ticking the last unticked one sets it.
    ''' </summary>
    Private Sub ChkListBox_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles ChkListBox.ItemCheck
        If ChkAll = True Then Exit Sub
        If ChkListBox.Items(e.Index).CheckState = CheckState.Unchecked Then
            chkAdCfAll.Checked = False
        ElseIf ChkListBox.Items(e.Index).CheckState = CheckState.Checked Then
            If ChkListBox.CheckedItems.Count = ChkListBox.ItemCount Then
                chkAdCfAll.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' ChkAll is raised around the bulk change so the per-item ItemCheck events do not reset the
    ''' select-all box halfway through.
    ''' </summary>
    Private Sub chkAdCfAll_Click(sender As Object, e As EventArgs) Handles chkAdCfAll.Click
        ChkAll = True
        If chkAdCfAll.Checked = False Then
            ChkListBox.CheckAll()
        Else
            ChkListBox.UnCheckAll()
        End If
        ChkAll = False
    End Sub

    Private Sub btnNumSort_Click(sender As Object, e As EventArgs) Handles btnNumSort.Click
        NumSort()
    End Sub
    ''' <summary>
    ''' Moves checked items to the top and unchecked items below them, each group keeping its
    ''' current order, then rebuilds the list. The string "1" stands for CheckState.Checked and "0"
    ''' for Unchecked.
    ''' </summary>
    Private Sub NumSort()
        Dim tCFAll As New List(Of String)
        Dim tCFPart As New List(Of String)

        Dim j As Integer
        With ChkListBox
            For i As Integer = 0 To .Items.Count - 1
                If .Items(i).CheckState = "1" Then
                    tCFAll.Add(.Items(i).Value)
                    tCFPart.Add(.Items(i).Value)
                End If
            Next
            For i As Integer = 0 To .Items.Count - 1
                If .Items(i).CheckState = "0" Then
                    tCFAll.Add(.Items(i).Value)
                End If
            Next
            .Items.Clear()
            For i As Integer = 0 To tCFAll.Count - 1
                .Items.Add(tCFAll(i))
            Next
            ' The checked items now sit first and in the same order as tCFPart, so one pointer j
            ' re-ticks them in a single pass. Example: [a✓, b, c✓] becomes [a, c, b], and a and c
            ' are ticked again.
            For i As Integer = 0 To .ItemCount - 1
                If tCFPart.Count > j Then
                    If .Items(i).Value = tCFPart(j) Then
                        .Items(i).CheckState = "1"
                        j += 1
                    End If
                End If
            Next
        End With
    End Sub


End Class
