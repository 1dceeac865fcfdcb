' Edits and saves the first-visit chart setup on this settings control. Ten text boxes hold the
' section labels, ChkListBox holds the section order and which sections are ticked for use, and
' cmbFCJinchal picks a code, where an empty value means the default setup. Choosing a code loads
' labels and order from baselist rows in group '초진차트항목이름' and hands usage to HangMokUseSet.
' FirstChartSettingSave writes labels, order and ticks back. The Up/Down buttons reorder
' ChkListBox, and the remaining handlers enable or disable dependent controls when their
' checkboxes change.
Imports pelnodexModCommon
Imports pelnodexVarSetup.clsVarSetup.BaseListRecord
Imports DevExpressLib.SpecializedCreator
Imports DevExpressLib.ComboBoxEditL.Extensions
Imports FarPoint.Win.Spread.Model
Imports pelnodexModCommon.modCommon.WSREC

Partial Public Class UserMS_진료실
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Saves whatever the chart-section controls show now. With no code selected, each section is a
    ''' separate row keyed by its short code ("CC", "PI" …) with its 1-based list position. With a
    ''' code selected, all ten labels share one row keyed by that code. In both cases the ticked
    ''' items are saved in group '초진차트사용항목'.
    ''' </summary>
    Private Sub FirstChartSettingSave()
        Dim intCCnum As Integer
        Dim intPInum As Integer
        Dim intPHxnum As Integer
        Dim intSHxnum As Integer
        Dim intFHxnum As Integer
        Dim intROSnum As Integer
        Dim intPLANnum As Integer
        Dim intSEnum As Integer
        Dim intLABnum As Integer
        Dim intDIAGnum As Integer

        Dim cc = Trim(txtCC.Text)
        Dim pi = Trim(txtPI.Text)
        Dim phx = Trim(txtPHx.Text)
        Dim shx = Trim(txtSHx.Text)
        Dim fhx = Trim(txtFHx.Text)
        Dim ros = Trim(txtROS.Text)
        Dim plan = Trim(txtPLAN.Text)
        Dim se = Trim(txtSE.Text)
        Dim lab = Trim(txtLAB.Text)
        Dim diag = Trim(txtDIAG.Text)

        ' An empty value selects the default setup (the first branch below). Any other value
        ' selects a per-code row.
        Dim jcode As String = csCombo.SelectedValue(cmbFCJinchal, 0)

        ' Despite its name, this is an order string such as "C/C:1 P/I:2 … DIAG:10 " with a
        ' trailing space. HMNumSeekByJinryo later splits it on spaces and then on ':'.
        Dim intAdd As String = ""

        ' Each position is 1-based (m + 1), so a section missing from the list keeps 0. For
        ' example, if ROS is the third item, intROSnum is 3.
        With ChkListBox
            For m = 0 To .ItemCount - 1
                Select Case .Items(m).ToString
                    Case "C/C"
                        intCCnum = m + 1
                    Case "P/I"
                        intPInum = m + 1
                    Case "P/Hx"
                        intPHxnum = m + 1
                    Case "S/Hx"
                        intSHxnum = m + 1
                    Case "F/Hx"
                        intFHxnum = m + 1
                    Case "ROS"
                        intROSnum = m + 1
                    Case "PLAN"
                        intPLANnum = m + 1
                    Case "SE"
                        intSEnum = m + 1
                    Case "LAB"
                        intLABnum = m + 1
                    Case "DIAG"
                        intDIAGnum = m + 1
                End Select
                ' Items are added as plain strings, so Value is the display text, such as "P/Hx",
                ' and that text becomes the key read back later.
                intAdd += .Items(m).Value & ":" & m + 1 & " "
            Next
        End With

        ' A blank label deletes that section's row rather than storing an empty name. On the load
        ' side, HMNumSet then treats the missing position as 0 and falls back to its default.
        If jcode = "" Then
            If cc = "" Then
                clsBaseList.Delete("초진차트항목이름", "CC")
            Else
                clsBaseList.Replace("초진차트항목이름", "CC", cc, intCCnum)
            End If
            If pi = "" Then
                clsBaseList.Delete("초진차트항목이름", "PI")
            Else
                clsBaseList.Replace("초진차트항목이름", "PI", pi, intPInum)
            End If
            If phx = "" Then
                clsBaseList.Delete("초진차트항목이름", "PHx")
            Else
                clsBaseList.Replace("초진차트항목이름", "PHx", phx, intPHxnum)
            End If
            If shx = "" Then
                clsBaseList.Delete("초진차트항목이름", "SHx")
            Else
                clsBaseList.Replace("초진차트항목이름", "SHx", shx, intSHxnum)
            End If
            If fhx = "" Then
                clsBaseList.Delete("초진차트항목이름", "FHx")
            Else
                clsBaseList.Replace("초진차트항목이름", "FHx", fhx, intFHxnum)
            End If
            If ros = "" Then
                clsBaseList.Delete("초진차트항목이름", "ROS")
            Else
                clsBaseList.Replace("초진차트항목이름", "ROS", ros, intROSnum)
            End If
            If plan = "" Then
                clsBaseList.Delete("초진차트항목이름", "PLAN")
            Else
                clsBaseList.Replace("초진차트항목이름", "PLAN", plan, intPLANnum)
            End If
            If se = "" Then
                clsBaseList.Delete("초진차트항목이름", "SE")
            Else
                clsBaseList.Replace("초진차트항목이름", "SE", se, intSEnum)
            End If
            If lab = "" Then
                clsBaseList.Delete("초진차트항목이름", "LAB")
            Else
                clsBaseList.Replace("초진차트항목이름", "LAB", lab, intLABnum)
            End If
            If diag = "" Then
                clsBaseList.Delete("초진차트항목이름", "DIAG")
            Else
                clsBaseList.Replace("초진차트항목이름", "DIAG", diag, intDIAGnum)
            End If

        Else
            ' A row is removed only when all ten labels are blank. If any label has text, the
            ' whole set is stored, blanks included.
            If cc = "" AndAlso pi = "" AndAlso phx = "" AndAlso shx = "" AndAlso fhx = "" AndAlso ros = "" AndAlso plan = "" AndAlso se = "" AndAlso lab = "" AndAlso diag = "" Then
                clsBaseList.Delete("초진차트항목이름", jcode)
            Else
                ' The labels are joined in fixed order with '|', so an empty label still keeps its
                ' slot. For example, "Chief|||…" keeps CC first even when PI is blank.
                clsBaseList.Replace("초진차트항목이름", jcode,
                                $"{cc}|{pi}|{phx}|{shx}|{fhx}|{ros}|{plan}|{se}|{lab}|{diag}", intAdd)
            End If
        End If

        Dim useStr As String = ""

        With ChkListBox.Items
            For m = 0 To .Count - 1
                ' A CheckState of 1 is CheckState.Checked, so only ticked items are collected, in
                ' their current list order.
                If .Item(m).CheckState = 1 Then
                    useStr += .Item(m).Value & ";"
                End If
            Next
        End With

        ' This drops only the trailing separator, so "C/C;ROS;" becomes "C/C;ROS". If nothing is
        ' ticked, the result is empty.
        useStr = useStr.TrimEnd(";")

        ' The usage row for the default setup is keyed "00", whereas the label rows for the
        ' default setup use the section codes instead.
        If jcode = "" Then
            jcode = "00"
        End If
        ' The existing row is deleted before Replace writes the new list.
        clsBaseList.Delete("초진차트사용항목", jcode)
        clsBaseList.Replace("초진차트사용항목", jcode, useStr)
    End Sub

    Private Sub cmbFCKwamok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFCJinchal.SelectedIndexChanged
        ' Nothing happens until the control sits on a frmMasterSetting whose LoadChk is True. This
        ' keeps selection changes made during loading from reloading the list. If the parent is
        ' another form type, the CType cast throws.
        If Me.ParentForm Is Nothing OrElse CType(Me.ParentForm, frmMasterSetting).LoadChk = False Then Exit Sub

        '초진차트 항목 출력
        FirstChartHangmokSet()

        ' The code is read again after FirstChartHangmokSet, and the same value drives the order
        ' lookup and the usage setup below.
        Dim jcode As String = csCombo.SelectedValue(cmbFCJinchal, 0)

        Dim dicHMNum As New Dictionary(Of String, Integer)
        dicHMNum = HMNumSeekByJinryo(jcode)

        ' For a non-empty code with a stored order string, the list is rebuilt in ascending
        ' position. Otherwise FirstChartHangmokSetNew chooses the order.
        If jcode <> "" Then
            With ChkListBox
                .Items.Clear()
                If dicHMNum IsNot Nothing Then
                    For Each kvp As KeyValuePair(Of String, Integer) In dicHMNum.OrderBy(Function(x) x.Value)
                        .Items.Add($"{kvp.Key}")
                    Next
                Else
                    ' This path repeats the HMNumSeekByJinryo lookup, gets Nothing again, and so
                    ' falls through to HMNumSet.
                    FirstChartHangmokSetNew()
                End If
            End With
        Else
            FirstChartHangmokSetNew()
        End If

        HangMokUseSet(jcode)
    End Sub
    ''' <summary>
    ''' Copies the ten label fields of the record returned for the selected code into the text
    ''' boxes, overwriting any unsaved edits.
    ''' </summary>
    Private Sub FirstChartHangmokSet()
        Dim jcode As String = csCombo.SelectedValue(cmbFCJinchal, 0)
        With modCommon.BaseListR.초진차트H(jcode)
            txtCC.Text = .CC
            txtPI.Text = .PI
            txtPHx.Text = .PHx
            txtSHx.Text = .SHx
            txtFHx.Text = .FHx
            txtROS.Text = .ROS
            txtPLAN.Text = .PLAN
            txtSE.Text = .Se
            txtLAB.Text = .Lab
            txtDIAG.Text = .Diag
        End With
    End Sub

    ''' <summary>
    ''' Keeps both base combos enabled only while the checkbox is ticked.
    ''' </summary>
    Private Sub chk고혈압당뇨병_CheckedChanged(sender As Object, e As EventArgs) Handles chk고혈압당뇨병.CheckedChanged
        cmbBase1.Enabled = chk고혈압당뇨병.Checked
        cmbBase2.Enabled = chk고혈압당뇨병.Checked
    End Sub

    ''' <summary>
    ''' Adds one empty-code entry followed by codes "01" to "10". Each display text is the code, a
    ''' space, then KichoGum0 to KichoGum9 in turn.
    ''' </summary>
    Private Sub AddComboBoxBase(cmbObj As DevExpress.XtraEditors.ComboBoxEdit)
        cmbObj.AddItem("", "   해당없음")
        cmbObj.AddItem("01", "01 " & KichoGum0)
        cmbObj.AddItem("02", "02 " & KichoGum1)
        cmbObj.AddItem("03", "03 " & KichoGum2)
        cmbObj.AddItem("04", "04 " & KichoGum3)
        cmbObj.AddItem("05", "05 " & KichoGum4)
        cmbObj.AddItem("06", "06 " & KichoGum5)
        cmbObj.AddItem("07", "07 " & KichoGum6)
        cmbObj.AddItem("08", "08 " & KichoGum7)
        cmbObj.AddItem("09", "09 " & KichoGum8)
        cmbObj.AddItem("10", "10 " & KichoGum9)
    End Sub

    ''' <summary>
    ''' The three paediatric handlers (height, weight and head circumference) each enable their
    ''' combo and label together with the checkbox state.
    ''' </summary>
    Private Sub chk소아과신장_CheckedChanged(sender As Object, e As EventArgs) Handles chk소아과신장.CheckedChanged
        cmb소아과신장.Enabled = chk소아과신장.Checked
        lb신장.Enabled = chk소아과신장.Checked
    End Sub

    Private Sub chk소아과체중_CheckedChanged(sender As Object, e As EventArgs) Handles chk소아과체중.CheckedChanged
        cmb소아과체중.Enabled = chk소아과체중.Checked
        lb체중.Enabled = chk소아과체중.Checked
    End Sub

    Private Sub chk소아과머리둘레_CheckedChanged(sender As Object, e As EventArgs) Handles chk소아과머리둘레.CheckedChanged
        cmb소아과머리둘레.Enabled = chk소아과머리둘레.Checked
        lb머리둘레.Enabled = chk소아과머리둘레.Checked
    End Sub

    ''' <summary>
    ''' Prefers a stored order string for the selected code. When there is no code, or no row for
    ''' that code, it builds the order from the per-section default rows.
    ''' </summary>
    Private Sub FirstChartHangmokSetNew()
        Dim jcode As String = csCombo.SelectedValue(cmbFCJinchal, 0)

        If jcode = "" Then
            HMNumSet()
        Else
            ' ■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
            '20190604
            Dim dicHMNum As New Dictionary(Of String, Integer)
            dicHMNum = HMNumSeekByJinryo(jcode)

            If dicHMNum IsNot Nothing Then
                With ChkListBox
                    .Items.Clear()
                    For Each kvp As KeyValuePair(Of String, Integer) In dicHMNum.OrderBy(Function(x) x.Value)
                        .Items.Add($"{kvp.Key}")
                    Next
                End With
            Else
                HMNumSet()
            End If
            ' ■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
        End If
    End Sub

    ''' <summary>
    ''' Builds the default order from ten per-section positions, each read from its own row.
    ''' </summary>
    Private Sub HMNumSet()
        Dim intHMNumCC As Integer
        Dim intHMNumPI As Integer
        Dim intHMNumPHx As Integer
        Dim intHMNumSHx As Integer
        Dim intHMNumFHx As Integer
        Dim intHMNumROS As Integer
        Dim intHMNumPLAN As Integer
        Dim intHMNumSE As Integer
        Dim intHMNumLAB As Integer
        Dim intHMNumDIAG As Integer

        ' The Select Case inside this loop just runs each lookup once. The result is the same as
        ' ten sequential statements.
        For m = 0 To 9
            Select Case m
                Case 0
                    intHMNumCC = HMNumSeek("CC")
                    ' Comparing an Integer to Nothing is the same as comparing it to 0. So both a
                    ' missing row and a stored 0 take the fallback, which is the section's fixed
                    ' slot from 0 to 9.
                    If intHMNumCC = Nothing Then
                        intHMNumCC = 0
                    End If
                Case 1
                    intHMNumPI = HMNumSeek("PI")
                    If intHMNumPI = Nothing Then
                        intHMNumPI = 1
                    End If
                Case 2
                    intHMNumPHx = HMNumSeek("PHx")
                    If intHMNumPHx = Nothing Then
                        intHMNumPHx = 2
                    End If
                Case 3
                    intHMNumSHx = HMNumSeek("SHx")
                    If intHMNumSHx = Nothing Then
                        intHMNumSHx = 3
                    End If
                Case 4
                    intHMNumFHx = HMNumSeek("FHx")
                    If intHMNumFHx = Nothing Then
                        intHMNumFHx = 4
                    End If
                Case 5
                    intHMNumROS = HMNumSeek("ROS")
                    If intHMNumROS = Nothing Then
                        intHMNumROS = 5
                    End If
                Case 6
                    intHMNumPLAN = HMNumSeek("PLAN")
                    If intHMNumPLAN = Nothing Then
                        intHMNumPLAN = 6
                    End If
                Case 7
                    intHMNumSE = HMNumSeek("SE")
                    If intHMNumSE = Nothing Then
                        intHMNumSE = 7
                    End If
                Case 8
                    intHMNumLAB = HMNumSeek("LAB")
                    If intHMNumLAB = Nothing Then
                        intHMNumLAB = 8
                    End If
                Case 9
                    intHMNumDIAG = HMNumSeek("DIAG")
                    If intHMNumDIAG = Nothing Then
                        intHMNumDIAG = 9
                    End If
            End Select
        Next

        ' Keys here use the list's display form ("C/C"), not the storage codes ("CC"). These are
        ' the names FirstChartSettingSave matches.
        Dim dicHMNum As New Dictionary(Of String, Integer) From {
                {"C/C", intHMNumCC},
                {"P/I", intHMNumPI},
                {"P/Hx", intHMNumPHx},
                {"S/Hx", intHMNumSHx},
                {"F/Hx", intHMNumFHx},
                {"ROS", intHMNumROS},
                {"PLAN", intHMNumPLAN},
                {"SE", intHMNumSE},
                {"LAB", intHMNumLAB},
                {"DIAG", intHMNumDIAG}
            }

        With ChkListBox
            .Items.Clear()
            ' Saved positions are 1-based while the fallbacks are 0-based, so values can tie.
            ' OrderBy is stable, so a tie keeps dictionary order. For example, CC stored as 1 and
            ' PI falling back to 1 gives C/C before P/I.
            For Each kvp As KeyValuePair(Of String, Integer) In dicHMNum.OrderBy(Function(x) x.Value)
                .Items.Add($"{kvp.Key}")
            Next
        End With
    End Sub

    ''' <summary>
    ''' Reads one section's position by casting bl_etc1 to an integer in SQL. A non-numeric value
    ''' makes the query fail.
    ''' </summary>
    Private Function HMNumSeek(Code As String) As Integer
        Dim strSQL As String

        strSQL = " SELECT CAST(bl_etc1 as INTEGER) FROM baselist WHERE bl_gubun = '초진차트항목이름' AND bl_code = @Code "

        HMNumSeek = DpQueryFirst(Of Integer)(myCon, strSQL, New With {Code}, "cs2002")
    End Function

    ''' <summary>
    ''' Returns bl_myung of the usage row for the given code. The code is passed as a query
    ''' parameter, not spliced into the SQL.
    ''' </summary>
    Private Function HMUseListStr(Jcode As String) As String
        Dim strSQL As String

        strSQL = " SELECT bl_myung FROM baselist WHERE bl_gubun = '초진차트사용항목' AND bl_code = @Jcode "

        HMUseListStr = DpQueryFirst(Of String)(myCon, strSQL, New With {Jcode}, "cs2002")
    End Function

    ''' <summary>
    ''' Parses a code's order string into a name-to-position map. It returns Nothing when no string
    ''' comes back, so callers test for Nothing rather than for an empty map.
    ''' </summary>
    Private Function HMNumSeekByJinryo(Jinryo As String) As Dictionary(Of String, Integer)
        Dim strSQL As String

        Dim lst As New List(Of String)
        Dim dic As New Dictionary(Of String, Integer)

        strSQL = " SELECT bl_etc1 FROM baselist WHERE bl_gubun = '초진차트항목이름' AND bl_code = @Jinryo "
        Dim str = DpQueryFirst(Of String)(myCon, strSQL, New With {Jinryo}, "cs2002")
        If str <> "" Then

            ' Splitting "C/C:1 P/I:2 " on spaces leaves an empty last piece, which the check below
            ' skips.
            lst = str.Split(" "c).ToList

            For m = 0 To lst.Count - 1
                If lst(m) <> "" Then
                    ' temp(1) is converted implicitly to Integer when added. A piece without ':'
                    ' or with a non-numeric position throws, and so does a repeated name.
                    Dim temp = Microsoft.VisualBasic.Split(lst(m), ":")
                    dic.Add(temp(0), temp(1))
                End If
            Next

            HMNumSeekByJinryo = dic
        Else
            HMNumSeekByJinryo = Nothing
        End If
    End Function

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        BtnUpDown(True)
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        BtnUpDown(False)
    End Sub

    ''' <summary>
    ''' Moves the selected item one place up or down by rebuilding the whole item list with the two
    ''' neighbours swapped. The selection follows the moved item.
    ''' </summary>
    Private Sub BtnUpDown(Up As Boolean)
        Dim arr As New List(Of String)
        Dim newarr As New List(Of String)
        Dim checkedList As New List(Of String)

        ' Values are captured before Clear because rebuilding drops both the items and their check
        ' states.
        With ChkListBox
            For m = 0 To .ItemCount - 1
                arr.Add(.Items(m).Value)
                If .Items(m).CheckState = CheckState.Checked Then checkedList.Add(.Items(m).Value)
            Next

            Dim resultword As String
            Dim selectword As String

            If Up = True Then
                ' A value of -1 (no selection) also fails this test, so nothing moves.
                If .SelectedIndex > 0 Then 'UP은 첫번째목록이 아닐때만 실행
                    resultword = arr(.SelectedIndex - 1)
                    selectword = arr(.SelectedIndex)

                    ' Example: with A, B, C and C selected, position 2 gets B and position 1 gets
                    ' C, giving A, C, B.
                    For p = 0 To .ItemCount - 1
                        If p = .SelectedIndex Then
                            newarr.Add(resultword)
                        ElseIf p = .SelectedIndex - 1 Then
                            newarr.Add(selectword)
                        Else
                            newarr.Add(arr(p))
                        End If
                    Next

                    ' The moved item is reselected by matching its text. This relies on item names
                    ' being unique.
                    .Items.Clear()
                    For q = 0 To newarr.Count - 1
                        .Items.Add(newarr.Item(q))
                        If selectword = newarr(q) Then
                            .SelectedItem = .Items(q)
                        End If
                    Next
                End If
            Else
                ' Both the no-selection case and the last item are excluded here.
                If .SelectedIndex >= 0 AndAlso .SelectedIndex < .ItemCount - 1 Then 'DOWN은 마지막목록이 아닐때만 실행
                    resultword = arr(.SelectedIndex + 1)
                    selectword = arr(.SelectedIndex)

                    For s = 0 To .ItemCount - 1
                        If s = .SelectedIndex Then
                            newarr.Add(resultword)
                        ElseIf s = .SelectedIndex + 1 Then
                            newarr.Add(selectword)
                        Else
                            newarr.Add(arr(s))
                        End If
                    Next

                    .Items.Clear()
                    For t = 0 To newarr.Count - 1
                        .Items.Add(newarr.Item(t))
                        If selectword = newarr(t) Then
                            .SelectedItem = .Items(t)
                        End If
                    Next
                End If
            End If
            ' The rebuilt list starts unticked, so the ticks held before the move are put back.
            For m = 0 To .ItemCount - 1
                If checkedList.Contains(.Items(m).Value) Then .Items(m).CheckState = CheckState.Checked
            Next
        End With
    End Sub

    ''' <summary>
    ''' Ticking "all" checks every unticked item. Unticking it leaves the items as they are.
    ''' </summary>
    Private Sub chkAllUse_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllUse.CheckedChanged
        With ChkListBox
            If chkAllUse.Checked = True Then
                For m = 0 To ChkListBox.ItemCount - 1
                    If .Items(m).CheckState = CheckState.Unchecked Then
                        .Items(m).CheckState = CheckState.Checked
                    End If
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Keeps the "all" box honest: once any item ends up unticked, "all" is cleared.
    ''' </summary>
    Private Sub ChkListBox_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles ChkListBox.ItemCheck
        With ChkListBox
            ' Clearing chkAllUse raises its CheckedChanged handler, which does nothing when
            ' Checked is False. This stops the two handlers from calling each other in a loop.
            If chkAllUse.Checked = True Then
                If .Items(e.Index).CheckState = CheckState.Unchecked Then
                    chkAllUse.Checked = False
                End If
            End If
        End With
    End Sub

End Class
