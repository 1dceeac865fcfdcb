' Searches database records in a chosen date range and shows them in one grid per tab. The search
' button and the category combo both call listLoad. listLoad reads the filter controls, locks the
' search button and shows the progress bar, then picks AddOrder, DCOrder or ProgressMessageLoad by
' the selected tab. Each of those clears and refills its own sheet. SearchCancel is reset when
' each load starts and set by the Cancel button; AddOrder and DCOrder call DoEvents per row, so
' that click can be handled mid-load. The two ward combos and the category combo reload their
' items each time they get focus.
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread

Public Class frmOrderChang

    ''' <summary>
    ''' Window handle for a separate loading window; while nonzero, callFormUnload sends it WM_CLOSE
    ''' when this form closes.
    ''' </summary>
    Friend LoadingHwnd As Integer
    ''' <summary>
    ''' Read once per row by the loaders; btnCancel_Click sets it and every loader clears it before
    ''' querying.
    ''' </summary>
    Friend SearchCancel As Boolean
    ''' <summary>
    ''' Not assigned in this class, so they keep whatever the instance was given; AddOrder uses Bu
    ''' to choose the index filter and Jinchal only when Bu is "06".
    ''' </summary>
    Friend Bu, Jinchal As String

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        modBojo.txtChartEvent_Set(txtChart)
        dtiSymd.Value = Date.Now
        dtiEymd.Value = Date.Now
        tab.SelectedTabIndex = 0
        ' Grids start with no rows so nothing shows before the first search.
        sprAdd.Sheets(0).RowCount = 0
        sprDC.Sheets(0).RowCount = 0
        sprProgA.Sheets(0).RowCount = 0
        sprProgB.Sheets(0).RowCount = 0
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        listLoad()
    End Sub

    Sub callFormUnload()
        ' The Integer handle is tested as a Boolean, so zero means no loading window to close.
        If LoadingHwnd Then SendMessage(LoadingHwnd, WM_CLOSE, 0&, 0&)
    End Sub

    Private Sub ControlsEnabled(bool As Boolean)
        ' The bar is reset and shown only while controls are disabled, and hidden again when they
        ' are re-enabled.
        bar.Value = 0
        bar.Text = ""
        bar.Visible = IIf(bool = False, True, False)
        btnSearch.Enabled = bool
    End Sub

    Private Sub listLoad()
        Dim sDate As String = Format(dtiSymd.Value, "yyyyMMdd")
        Dim eDate As String = Format(dtiEymd.Value, "yyyyMMdd")
        ' Ward items look like "05 name", so the first three characters give "05 "; the "00 전 체"
        ' item gives zero and becomes an empty filter.
        Dim bDong As String = Microsoft.VisualBasic.Left(cmbBs.Text, 3)
        If Val(bDong) = 0 Then bDong = ""

        ' Keeps only the text before the first "(", so "12345 (name)" becomes "12345".
        Dim cChart As String = Trim(Split(Trim(txtChart.Text), "(")(0))
        Dim addGubun As String = cmbAddGubun.Text

        ControlsEnabled(False)

        Select Case tab.SelectedTab.Name
            Case tabi추가처방.Name
                AddOrder(sDate, eDate, cChart, bDong, addGubun)
            Case tabiDC처방.Name
                DCOrder(sDate, eDate, cChart)
            Case tabi경과기록.Name
                ProgressMessageLoad(sprProgA.Sheets(0), sDate, eDate, "A")
            Case tabi의사지시기록.Name
                ProgressMessageLoad(sprProgB.Sheets(0), sDate, eDate, "B")
        End Select

        ' Runs even when a loader exits early on cancel or empty results, because loaders return
        ' normally to here.
        ControlsEnabled(True)
    End Sub

    Private Function SqlText(value As String) As String
        ' Doubles backslashes and single quotes so the value stays inside a single-quoted SQL
        ' literal.
        Return Replace(Replace(value, "\", "\\"), "'", "''")
    End Function

    Private Sub AddOrder(sDate As String, eDate As String, cChart As String, Optional bDong As String = "", Optional addGubun As String = "")
        Dim myDt As DataTable = Nothing

        Dim stRemark As String = ""

        SearchCancel = False

        sprAdd.Sheets(0).RowCount = 0

        ' stationSeek's result is pasted unquoted into an IN ( ... ) list below.
        If Val(bDong) > 0 Then
            stRemark = stationSeek(bDong)
        End If

        Dim sQuery As String = " SELECT ad_index, ad_bscode, ad_ymd, ad_chart, ad_suname, ad_message, ad_indate, ad_etc2 FROM addorder "
        sQuery &= " WHERE ad_ymd >= '" & sDate & "' "
        sQuery &= " AND ad_ymd <= '" & eDate & "' "
        If Trim(cChart) <> "" Then sQuery &= " AND ad_chart = '" & SqlText(cChart) & "' "
        ' Bu picks the filter: "11" keeps index 00 and 10 plus the ward, "06" keeps index 20 and
        ' the Jinchal value, "01" or "03" match the index exactly, and any other Bu filters by
        ' ward only.
        If Bu = "11" Then
            sQuery &= " AND ad_index IN ( '00', '10' ) "
            If Trim(stRemark) <> "" Then sQuery &= " AND ( LEFT(ad_bscode, 3) IN ( " & stRemark & " )) "
        ElseIf Bu = "06" Then
            sQuery &= " AND ad_index = '20' "
            If Jinchal <> "" Then sQuery &= " AND ad_jinchal = '" & SqlText(Jinchal) & "' "
        ElseIf Bu = "01" Or Bu = "03" Then
            sQuery &= " AND ad_index = '" & Bu & "' "
        ElseIf Trim(stRemark) <> "" Then
            sQuery &= " AND ( LEFT(ad_bscode, 3) IN ( " & stRemark & " )) "
        End If

        ' The "전 체" item, or an empty combo, means no category filter; otherwise the category name
        ' is matched anywhere in ad_etc2.
        If addGubun <> "" AndAlso addGubun <> "전 체" Then
            sQuery &= String.Format(" AND ad_etc2 like ('%{0}%') ", SqlText(addGubun))
        End If

        sQuery &= " ORDER BY ad_ymd ASC, ad_chart ASC "

        myDt = My_SELECT(myCon, sQuery, WSREC.DBDir)
        If myDt.Rows.Count = 0 Then
            myDt = Nothing
            Exit Sub
        End If

        Dim jdTarget As FarPoint.Win.Spread.SheetView = sprAdd.Sheets(0)
        With jdTarget
            Dim jdCol = Function(ColHeaderTag As String) jdTarget.Columns(ColHeaderTag).Index

            Dim i As Integer = 0
            .RowCount = myDt.Rows.Count
            For Each myRow As DataRow In myDt.Rows
                ' Lets a Cancel click run between rows; exiting leaves the rows filled so far.
                Application.DoEvents()

                If SearchCancel Then Exit Sub

                Dim stIndex As String = Trim(myRow("ad_index") & "")
                Dim stBscode As String = Trim(myRow("ad_bscode") & "")
                Dim stEtc2 As String = myRow("ad_etc2") & ""

                jdTarget.Cells(i, jdCol("일자")).Value = Format(Val(myRow("ad_ymd") & ""), "0000-00-00")
                jdTarget.Cells(i, jdCol("차트번호")).Value = Trim(myRow("ad_chart") & "")
                jdTarget.Cells(i, jdCol("수진자명")).Value = Trim(myRow("ad_suname") & "")
                ' Splits the code as 3/4/2 characters, so "101200301" shows as "101/2003/01".
                jdTarget.Cells(i, jdCol("병실")).Value = IIf(stBscode = "", "", Microsoft.VisualBasic.Left(stBscode, 3) & "/" & Mid(stBscode, 4, 4) & "/" & Mid(stBscode, 8, 2))
                Select Case stIndex
                    Case "01"
                        jdTarget.Cells(i, jdCol("추가구분")).Value = "약국추가"
                    Case "03"
                        jdTarget.Cells(i, jdCol("추가구분")).Value = "검사실추가"
                    Case "10"
                        jdTarget.Cells(i, jdCol("추가구분")).Value = "PRN추가"
                    Case "20"
                        jdTarget.Cells(i, jdCol("추가구분")).Value = "컨설트추가"
                    Case Else
                        jdTarget.Cells(i, jdCol("추가구분")).Value = "처방추가"
                End Select
                ' With two or more slashes, such as "A/B/", only the trailing slash is cut, giving
                ' "A/B". A single slash, as in "A/", is removed, giving "A".
                If Split(stEtc2, "/").Count > 2 Then
                    CellX(jdTarget, i, "구분").Value = stEtc2.TrimEnd("/"c)
                Else
                    CellX(jdTarget, i, "구분").Value = Replace(stEtc2, "/", "")
                End If
                jdTarget.Cells(i, jdCol("추가내용")).Value = RTrim(myRow("ad_message") & "")
                ' Val turns the fourteen-digit stamp into a number, and the mask inserts the date
                ' and time separators.
                jdTarget.Cells(i, jdCol("추가일시")).Value = Format(Val(myRow("ad_indate") & ""), "0000-00-00 00:00:00")

                i += 1
                bar.Value = Int(i / myDt.Rows.Count * 100)
                bar.Text = bar.Value & "%"
            Next

            ' Second pass sizes each row to its wrapped content after all cells are filled.
            For i = 0 To .RowCount - 1
                .Rows(i).Height() = jdTarget.GetPreferredRowHeight(i)
                bar.Value = Int((i + 1) / myDt.Rows.Count * 100)
                bar.Text = "폭 조정 중.." & bar.Value & "%"
            Next
        End With
        myDt = Nothing
    End Sub

    Private Sub DCOrder(sDate As String, eDate As String, cChart As String)
        Dim myDt As DataTable = Nothing
        ' Same "NN name" scheme as the other ward combo; "00" or non-numeric text disables the
        ' ward check below.
        Dim bigo As String = Microsoft.VisualBasic.Left(cmbDcBs.Text, 3)
        If Val(bigo) = 0 Then
            bigo = ""
        End If

        SearchCancel = False

        sprDC.Sheets(0).RowCount = 0

        Dim sQuery As String = " SELECT me_ymd, me_songsin, me_neyong, me_time FROM me "
        sQuery &= " WHERE me_ymd >= '" & sDate & "' "
        sQuery &= " AND me_ymd <= '" & eDate & "' "
        sQuery &= " AND me_susin = '" & SqlText(modCommon.COMNAME) & "' "
        ' Only messages whose text contains both the chart label and the deletion word are
        ' returned. A given chart number is then matched anywhere in that text.
        sQuery &= " AND me_neyong LIKE '%차트번호 :%' AND me_neyong LIKE '%삭제%'"
        If Not cChart = "" Then
            sQuery &= String.Format(" AND me_neyong LIKE '%{0}%'", SqlText(cChart))
        End If
        sQuery &= " ORDER BY me_ymd, me_time"

        myDt = My_SELECT(myCon, sQuery, WSREC.DBDir)
        If myDt.Rows.Count = 0 Then
            myDt = Nothing
            Exit Sub
        End If

        Dim jdTarget As FarPoint.Win.Spread.SheetView = sprDC.Sheets(0)
        With jdTarget
            Dim jdCol = Function(ColHeaderTag As String) jdTarget.Columns(ColHeaderTag).Index

            Dim i As Integer = 0
            .RowCount = myDt.Rows.Count

            For Each myRow As DataRow In myDt.Rows
                Application.DoEvents()

                If SearchCancel Then Exit Sub

                ' The ward check is done per row here, not in SQL; i only advances on a match, so
                ' kept rows are packed from the top.
                If bigo = "" OrElse ComputerSebuBu(Trim(myRow("me_songsin") & "")) = Trim(bigo) Then
                    jdTarget.Cells(i, jdCol("일자")).Value = Format(Val(myRow("me_ymd") & ""), "0000-00-00")
                    jdTarget.Cells(i, jdCol("송신자")).Value = Trim(myRow("me_songsin") & "")
                    jdTarget.Cells(i, jdCol("D/C처방내역")).Value = Trim(myRow("me_neyong") & "")
                    jdTarget.Cells(i, jdCol("시간")).Value = Trim(myRow("me_time") & "")
                    i += 1

                    bar.Value = Int(i / myDt.Rows.Count * 100)
                    bar.Text = bar.Value & "%"
                End If
            Next

            ' Trims the unused tail left by skipped rows; with 10 fetched and 4 kept, RowCount
            ' becomes 4.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1

            For i = 0 To .RowCount - 1
                .Rows(i).Height() = jdTarget.GetPreferredRowHeight(i, True, True)
                ' The percentage is still divided by the fetched count, so it can stop below 100
                ' when rows were skipped.
                bar.Value = Int((i + 1) / myDt.Rows.Count * 100)
                bar.Text = "폭 조정 중.." & bar.Value & "%"
            Next
        End With
        myDt = Nothing
    End Sub

    ''' <summary>
    ''' Runs one query per message row. A computer_bigo of "1105..." returns "05"; any bigo not
    ''' starting with "11", or a missing computer, returns Nothing and never equals a ward code.
    ''' </summary>
    Private Function ComputerSebuBu(Songsin As String) As String
        Dim sQuery As String = String.Format(" SELECT computer_bigo FROM computer WHERE computer_name = '{0}' ", SqlText(Songsin))
        Dim myDt As DataTable = My_SELECT(myCon, sQuery, WSREC.DBDir)
        If myDt.Rows.Count Then
            If Microsoft.VisualBasic.Left(myDt.Rows(0)("computer_bigo"), 2) = "11" Then
                Return Mid(myDt.Rows(0)("computer_bigo"), 3, 2)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

    Private Sub ProgressMessageLoad(sv As FarPoint.Win.Spread.SheetView, sDate As String, eDate As String, gubun As String)
        SearchCancel = False
        sv.RowCount = 0

        Dim sql As String = "SELECT me_ymd, me_songsin, me_neyong, me_time FROM me 
            WHERE me_ymd >= @sDate
            AND me_ymd <= @eDate
            AND me_susin = @COMNAME
            AND me_datagubun = @Gubun
            ORDER BY me_ymd, me_time "

        ' Uses bound parameters instead of SqlText; gubun picks which message type fills which
        ' tab.
        Dim mbs = pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Me)(myCon, sql, New With {
            .sDate = sDate,
            .eDate = eDate,
            .COMNAME = pelnodexModCommon.modCommon.COMNAME,
            .gubun = gubun}, "cs2002")

        Dim i As Integer = -1

        ' Layout is suspended so per-row height changes do not redraw the grid each time.
        sv.FpSpread.SuspendLayout()

        For Each mb In mbs
            If SearchCancel Then Exit Sub

            i += 1
            ' Rows grow in blocks of 100, so 130 records give 200 rows before the trim below cuts
            ' them to 130.
            If i >= sv.RowCount Then
                sv.RowCount += 100
            End If
            sv.Cells(i, sv.Columns("일자").Index).Value = Format(Val(mb.Ymd), "0000-00-00")
            sv.Cells(i, sv.Columns("송신자").Index).Value = mb.Songsin
            sv.Cells(i, sv.Columns("내용").Index).Value = mb.Neyong
            sv.Cells(i, sv.Columns("시간").Index).Value = mb.Time

            sv.Rows(i).Height() = sv.GetPreferredRowHeight(i, True, True)
        Next

        sv.RowCount = sv.GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1

        sv.FpSpread.ResumeLayout()
    End Sub

    Private Sub cmbBs_Enter(sender As Object, e As EventArgs) Handles cmbBs.Enter
        With cmbBs
            Dim index As String = .Text, myDt As DataTable = Nothing
            Dim Sql As String
            ' The list is rebuilt on every focus, while the typed or selected text is put back so
            ' the current filter survives.
            .Items.Clear()
            .Items.Add("00 전 체")
            .Text = index

            Sql = " SELECT bsb_station, bsb_stationname FROM bsbase "
            Sql &= " WHERE bsb_index = '2' "
            Sql &= " ORDER BY bsb_station ASC "

            myDt = My_SELECT(myCon, Sql, WSREC.DBDir)
            If myDt.Rows.Count = 0 Then
                myDt = Nothing
                Exit Sub
            Else
                For Each myRow As DataRow In myDt.Rows
                    ' Station codes are padded to two digits so listLoad's three-character prefix
                    ' reads, for example, "05 ".
                    cmbBs.Items.Add(Format(Val(myRow("bsb_station") & ""), "00") & " " & Trim(myRow("bsb_stationname") & ""))
                Next
            End If
            myDt = Nothing
        End With
    End Sub

    Private Sub cmbAddGubun_Enter(sender As Object, e As EventArgs) Handles cmbAddGubun.Enter
        ' Takes codes whose third and fourth characters are "00" and whose first two are at most
        ' "12" by string comparison; only the names are listed and later matched in ad_etc2.
        Dim sql As String = " SELECT kt_code, kt_myung FROM kt where mid(kt_code, 3, 2) = '00' AND left(kt_code, 2) <= '12' order by kt_code "
        Dim kts As IEnumerable(Of pelnodexModels.Cs2002.Kt) = pelnodexModCommon.modCommon.DpQuery(Of pelnodexModels.Cs2002.Kt)(myCon, sql, Nothing, "cs2002")

        Dim index As String

        With cmbAddGubun
            index = .Text
            .Items.Clear()
            .Items.Add("전 체")
            .Text = index
        End With

        For Each kt In kts
            cmbAddGubun.Items.Add(kt.Myung)
        Next
    End Sub

    ''' <summary>
    ''' Same rebuild as cmbBs_Enter; this list feeds the ward check done in DCOrder.
    ''' </summary>
    Private Sub cmbDcBs_Enter(sender As Object, e As EventArgs) Handles cmbDcBs.Enter
        With cmbDcBs
            Dim index As String = .Text, myDt As DataTable = Nothing
            Dim Sql As String
            .Items.Clear()
            .Items.Add("00 전 체")
            .Text = index

            Sql = " SELECT bsb_station, bsb_stationname FROM bsbase "
            Sql &= " WHERE bsb_index = '2' "
            Sql &= " ORDER BY bsb_station ASC "

            myDt = My_SELECT(myCon, Sql, WSREC.DBDir)
            If myDt.Rows.Count = 0 Then
                myDt = Nothing
                Exit Sub
            Else
                For Each myRow As DataRow In myDt.Rows
                    cmbDcBs.Items.Add(Format(Val(myRow("bsb_station") & ""), "00") & " " & Trim(myRow("bsb_stationname") & ""))
                Next
            End If
            myDt = Nothing
        End With
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmOrderChang_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        callFormUnload()
        ' Closes the loading window before releasing this form's resources.
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        SearchCancel = True
        ' Only the add and D/C grids are cleared here; the progress sheets keep their rows.
        sprAdd.Sheets(0).RowCount = 0
        sprDC.Sheets(0).RowCount = 0
    End Sub

    Private Sub cmbAddGubun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAddGubun.SelectedIndexChanged
        ' Picking a category reruns the search for whichever tab is selected, not only the add
        ' tab.
        listLoad()
    End Sub
End Class
