' Sets up a form that reads a per-company survey table into a three-sheet spreadsheet control.
' firstSetting fills the hospital-kind combo, loads business codes from the doctor table, derives
' the hospital kind and visible sheet from the chosen business's setup record, sets a default
' month range, builds the table names and writes a login log entry. The Seek button routes by
' hospital kind to nhicDisplay, which clears every sheet and fills sheet 0 or 1 one row at a time.
' nhicTable is only set in firstSetting, so it must run before any display.
Imports pelnodexModCommon
Imports pelnodexModComSpread

Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Function firstSetting() As Boolean
        modComSpread.SpreadSetCursor(Me)

        With cmbHosp
            .Items.Clear()
            ' Item order matters because hospGubunSetting selects by index 0 to 4, and each item
            ' starts with a kind code that nhicDisplayStart parses from its first two characters.
            .Items.Add("2   병원")
            .Items.Add("28  요양병원")
            .Items.Add("3   의원")
            .Items.Add("6   한방병원")
            .Items.Add("7   한방의원")
        End With

        ' Selecting the first business raises SelectedIndexChanged, so hospGubunSetting also runs
        ' inside saupComboSet; the explicit call covers the case where the combo stays empty.
        saupComboSet()
        hospGubunSetting()

        Dim starBaseYear As String
        ' Takes the previous calendar year; if the current year is 2024, the range becomes 2023-06
        ' to 2023-12.
        starBaseYear = Val(Format(Now, "yyyy")) - 1
        dtpSym.Value = starBaseYear + "-06"
        dtpEym.Value = starBaseYear + "-12"

        ' Hyphens in COMNAME become underscores, so a COMNAME of "A-1" gives the table name
        ' "nhiclistA_1".
        nhicTable = "nhiclist" + Replace(modCommon.COMNAME, "-", "_")
        nhicCodeTable = "nhiccodelist" + Replace(modCommon.COMNAME, "-", "_")

        ' The returned log id is kept so FormClosed can write the matching logout entry when it is
        ' above zero.
        busrR.plogAuto = modCommon.LoginLogInsert(busrR, "진료비실태조사")

        Return True
    End Function

    Private Sub saupComboSet()
        cmbSaup.Items.Clear()

        Dim selsql As String
        Dim DRT As DataTable

        selsql = " SELECT DISTINCT doctor_saup   FROM doctor "
        selsql += " ORDER BY doctor_code ASC "

        DRT = modCommon.My_SELECT(modCommon.myCon, selsql, modCommon.WSREC.DBDir)

        If (DRT.Rows.Count > 0) Then
            For Each dr As DataRow In DRT.Rows
                ' The label suffix is appended after the code, and hospGubunSetting reads only the
                ' first two characters back as the WKSREC key.
                cmbSaup.Items.Add(Trim(dr.Item("doctor_saup") & "") & " 사업자")
            Next
        End If
        DRT = Nothing

        If (cmbSaup.Items.Count > 0) Then
            cmbSaup.SelectedIndex = 0
        Else
            cmbSaup.Enabled = False
        End If
    End Sub

    Private Sub hospGubunSetting()
        Dim setSaup As String
        Dim hospCode As String
        Dim hospKind As String

        ' A non-numeric prefix, such as from an empty combo, leaves the hospital combo and sheets
        ' unchanged.
        setSaup = Strings.Left(cmbSaup.Text, 2)
        If (IsNumeric(setSaup) = True) Then
            ' With "M", characters 3 to 4 of Yoyangno equal to "28" pick index 1, a third
            ' character of "9" picks index 3, and anything else picks index 0. For example,
            ' "1128..." gives "28".
            If (UCase(modCommon.WKSREC(setSaup).kSetup10) = "M") Then
                cmbHosp.Enabled = True
                hospCode = Strings.Mid(modCommon.WKSREC(setSaup).Yoyangno, 3, 2)
                If (hospCode = "28") Then
                    cmbHosp.SelectedIndex = 1

                    With sprNhicList
                        .Sheets(0).Visible = True
                        .Sheets(1).Visible = False
                    End With
                Else
                    hospKind = Strings.Mid(modCommon.WKSREC(setSaup).Yoyangno, 3, 1)
                    If (hospKind = "9") Then
                        cmbHosp.SelectedIndex = 3

                        With sprNhicList
                            .Sheets(1).Visible = True
                            .Sheets(0).Visible = False
                        End With
                    Else
                        cmbHosp.SelectedIndex = 0

                        With sprNhicList
                            .Sheets(0).Visible = True
                            .Sheets(1).Visible = False
                        End With
                    End If
                End If
                cmbHosp.Enabled = False
            Else
                ' Without "M", a third character of "9" picks index 4 and anything else picks
                ' index 2; the "9" kinds show sheet 1 and the others show sheet 0.
                hospKind = Strings.Mid(modCommon.WKSREC(setSaup).Yoyangno, 3, 1)
                If (hospKind = "9") Then
                    cmbHosp.SelectedIndex = 4

                    With sprNhicList
                        .Sheets(1).Visible = True
                        .Sheets(0).Visible = False
                    End With
                Else
                    cmbHosp.SelectedIndex = 2

                    With sprNhicList
                        .Sheets(0).Visible = True
                        .Sheets(1).Visible = False
                    End With
                End If

                cmbHosp.Enabled = False
            End If
        End If
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicList_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If (busrR.plogAuto > 0) Then
            Call modCommon.LoginLogInsert_Out(busrR.plogAuto)
        End If
        Me.Dispose()
    End Sub

    Private Sub frmNhicList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub cmbSaup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSaup.SelectedIndexChanged
        Call hospGubunSetting()
    End Sub

    Private Sub cmdStart_Click(sender As Object, e As EventArgs) Handles cmdStart.Click
        nhicStart()
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        nhicPrint()
    End Sub

    Private Sub cmdSeek_Click(sender As Object, e As EventArgs) Handles cmdSeek.Click
        nhicDisplayStart()
    End Sub

    Private Sub nhicDisplayStart()
        ' Trim strips the padding after single-digit codes, so "2   병원" yields "2" while "28
        ' 요양병원" yields "28".
        Select Case Trim(Strings.Left(Me.cmbHosp.Text, 2))
            Case "2", "28", "3"
                nhicDisplay(0)
            Case "6", "7"
                nhicDisplay(1)
            Case Else
                MsgBox("병원종별구분을 선택하세요.!!", vbInformation, "예 제 상 사 (주)")
        End Select
    End Sub

    ''' <summary>
    ''' Clears all three sheets so rows from an earlier search never remain beside new ones.
    ''' </summary>
    Private Sub spreadClear()
        With sprNhicList.Sheets(0)
            If (.RowCount > 0) Then
                .RemoveRows(0, .RowCount)
            End If
            .RowCount = 0
        End With

        With sprNhicList.Sheets(1)
            If (.RowCount > 0) Then
                .RemoveRows(0, .RowCount)
            End If
            .RowCount = 0
        End With

        With sprNhicList.Sheets(2)
            If (.RowCount > 0) Then
                .RemoveRows(0, .RowCount)
            End If
            .RowCount = 0
        End With
    End Sub

    Private Sub nhicDisplay(ByVal nSheet As Integer)
        barMain.Value = 0
        barMain.Text = ""

        spreadClear()

        Dim sqlstr As String
        Dim DRT As DataTable

        ' Adds the decrypted nl_jumin column under the alias nljumin next to all stored columns,
        ' and the sort keeps rows with the same chart together in date order.
        sqlstr = " SELECT *, " + modCommon.Decryptsql("nl_jumin", "nljumin") + " FROM " + nhicTable + "  "
        sqlstr += " ORDER BY nl_weibgu ASC, nl_suname ASC, nl_chart ASC, nl_ymd ASC, nl_yuhyung ASC "

        DRT = modCommon.My_SELECT(modCommon.myCon, sqlstr, "test")

        If (DRT.Rows.Count < 1) Then
            MsgBox("검색된 자료가 없습니다.!!", vbInformation, "예 제 상 사 (주)")
            DRT.Dispose()
            DRT = Nothing

            Exit Sub
        End If

        Dim nNowCount As Long = 0
        Dim nCount As Long = DRT.Rows.Count
        Dim nLoop As Long = -1

        ' The row count is set up front because spreadAdd and spreadAddH write by the zero-based
        ' index nLoop.
        sprNhicList.Sheets(nSheet).RowCount = nCount

        Dim nhicList As nhicListRecord


        For Each dr As DataRow In DRT.Rows
            ' DoEvents keeps the form repainting during long loads, but it also lets button clicks
            ' run while the loop is still working.
            Application.DoEvents()

            nNowCount += 1
            nLoop += 1
            nhicList = nlReadFromDr(dr)

            Select Case nSheet
                Case 0
                    spreadAdd(nLoop, nhicList)
                Case Else
                    spreadAddH(nLoop, nhicList)
            End Select

            nhicCodeDisplay(nhicList)

            ' Percent of rows done, e.g. 50 of 200 rows gives 25.
            barMain.Value = (nNowCount / nCount) * 100

            barMain.Text = barMain.Value & " %"
        Next

        DRT.Dispose()
        DRT = Nothing
    End Sub

End Class
