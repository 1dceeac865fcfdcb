' Sets up the medical-cost survey form and fills its grid from per-installation survey tables.
' firstSetting fills the institution-type list, loads the business combo from doctor rows, picks
' the institution type from that business, defaults the period and builds the two table names that
' nhicDisplay later reads. The login log id it stores is closed again when the form closes. The
' seek button runs nhicDisplay with the buttons disabled; nhicDisplay joins each survey record to
' its code rows and writes one grid row per code row through spreadCodeAdd.
Option Explicit On
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports pelnodexCalculateStructure.modCalculateStructure
Imports pelnodexModComSpread.modComSpread
Imports pelnodexModCommon.modCommon
Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Function firstSetting() As Boolean
        SpreadSetCursor(Me)

        With cmbHosp
            .Items.Clear()
            ' The order of these items matters because hospGubunSetting selects by index, with 0
            ' to 4 matching the five entries in the order they are added.
            .Items.Add("2   병원")
            .Items.Add("28  요양병원")
            .Items.Add("3   의원")
            .Items.Add("6   한방병원")
            .Items.Add("7   한방의원")
        End With

        ' saupComboSet must run first, because hospGubunSetting reads the selected business from
        ' cmbSaup.Text.
        saupComboSet()
        hospGubunSetting()

        ' Holds the previous calendar year as text, so the default period runs from June to
        ' December of that year.
        Dim yearCnt As String = Val(Format(Now, "yyyy")) - 1
        dtpSym.Value = yearCnt & "-06"
        dtpEym.Value = yearCnt & "-12"

        ' Both tables are suffixed with COMNAME with its hyphens replaced by underscores, so "A-B"
        ' gives "nhiccostA_B". nhicDisplay relies on these names being set here.
        nhicTable = "nhiccost" & Replace(COMNAME, "-", "_")
        nhicCodeTable = "nhiccostcodes" & Replace(COMNAME, "-", "_")

        ' The log id is kept in busrR.plogAuto so that FormClosed can close the entry, which it
        ' does only when the id is above zero.
        busrR.plogAuto = LoginLogInsert(busrR, "의료비용조사")

        Return True
    End Function
    ''' <summary>
    ''' Each item begins with the business value followed by " 사업자", and hospGubunSetting takes its
    ''' first two characters as the WKSREC key. The filter on doctor_kwamok compares strings, not
    ''' numbers.
    ''' </summary>
    Private Sub saupComboSet()
        Me.cmbSaup.Items.Clear()

        Dim mySql As String

        mySql = " SELECT DISTINCT doctor_saup FROM doctor 
      WHERE doctor_kwamok < '80' 
      ORDER by doctor_code ASC "
        Dim Ds As DataTable = My_SELECT(myCon, mySql, WSREC.DBDir)
        If Ds.Rows.Count > 0 Then
            For Each dR As DataRow In Ds.Rows
                cmbSaup.Items.Add(Trim(dR("doctor_saup") & "") & " 사업자")
            Next
        End If
        Ds = Nothing

        ' With no businesses the combo is disabled and nothing is selected, so hospGubunSetting
        ' finds blank text and exits. Setting SelectedIndex also fires
        ' cmbSaup_SelectedIndexChanged.
        If Me.cmbSaup.Items.Count > 0 Then
            cmbSaup.SelectedIndex = 0
        Else
            cmbSaup.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' A key of "M" (in any case) gives index 1 when characters 3-4 of Yoyangno are "28", index 3
    ''' when character 3 is "9", and index 0 otherwise. Any other key gives index 4 when character 3
    ''' is "9" and index 2 otherwise. For example, with "M" and Yoyangno "12281234" the result is
    ''' index 1. The combo is disabled in every branch.
    ''' </summary>
    Private Sub hospGubunSetting()
        Dim kStr As String = Strings.Left(cmbSaup.Text, 2)
        ' When the prefix is blank or not numeric, the current selection is left unchanged.
        If IsNumeric(kStr) = False Then Exit Sub

        If UCase(WKSREC(kStr).kSetup10) = "M" Then
            cmbHosp.Enabled = True

            Dim YstryPre As String = Mid(WKSREC(kStr).Yoyangno, 3, 2)
            If YstryPre = "28" Then
                cmbHosp.SelectedIndex = 1
            Else
                Dim NstryPre As String = Mid(WKSREC(kStr).Yoyangno, 3, 1)
                If NstryPre = "9" Then
                    cmbHosp.SelectedIndex = 3
                Else
                    cmbHosp.SelectedIndex = 0
                End If
            End If

            cmbHosp.Enabled = False
        Else
            Dim NstryPre As String = Mid(WKSREC(kStr).Yoyangno, 3, 1)
            If NstryPre = "9" Then
                cmbHosp.SelectedIndex = 4
            Else
                cmbHosp.SelectedIndex = 2
            End If
            cmbHosp.Enabled = False
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub frmNhicCostSurvey_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If busrR.plogAuto > 0 Then
            Call LoginLogInsert_Out(busrR.plogAuto)
        End If

        Me.Dispose()
    End Sub

    Private Sub frmNhicCostSurvey_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Left = 0
        Me.Top = 0
    End Sub

    Private Sub cmbSaup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSaup.SelectedIndexChanged
        hospGubunSetting()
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

    ''' <summary>
    ''' The loop in nhicDisplay calls DoEvents, so disabling the buttons keeps clicks from starting
    ''' another load or print part-way through.
    ''' </summary>
    Private Sub nhicDisplayStart()
        buttonEnabled(False)
        nhicDisplay()
        buttonEnabled(True)
    End Sub

    Private Sub nhicDisplay()
        Dim nlR As nhicCostRecord = New nhicCostRecord
        Dim nclR As nhicCodeListRecord = New nhicCodeListRecord

        barMain.Value = 0
        barMain.Text = ""

        With sprNhicList.Sheets(0)
            If .RowCount > 0 Then .RemoveRows(0, .RowCount)

            .RowCount = 0
        End With

        Dim mySql As String
        Dim Ds As DataTable

        ' The LEFT JOIN returns survey records that have no code rows, with their code fields
        ' empty. Ordering by ilyun and then dup keeps each record's codes together and in
        ' sequence.
        mySql = " SELECT *, " & Decryptsql("nl_jumin", "nljumin") & " FROM " & nhicTable & "
      LEFT JOIN " & nhicCodeTable & " ON ( ncl_nlauto = nl_auto )
      ORDER BY nl_ilyun ASC, ncl_dup ASC "
        Ds = My_SELECT(myCon, mySql, "test")
        If Ds.Rows.Count < 1 Then
            MsgBox("검색된 자료가 없습니다.!!", MsgBoxStyle.Information, "가 나 상 사 (주)")
            Ds.Dispose()
            Ds = Nothing
            Exit Sub
        End If

        ' rowCnt counts every result row for the progress bar. exRowCnt is the grid row and starts
        ' at -1, so the first row written is row 0.
        Dim rowCnt As Long = 0
        Dim exRowCnt As Long = -1
        Dim maxCnt As Long = Ds.Rows.Count

        ' The grid is sized to the result count up front and trimmed to its last row with data
        ' after the loop.
        sprNhicList.Sheets(0).RowCount = maxCnt
        For Each dR As DataRow In Ds.Rows
            Application.DoEvents()

            rowCnt = rowCnt + 1

            nlR.dataReadFromDr(dR)
            nclR.dataReadFromDr(dR)
            ' A blank code Chart means no joined code row, so that result row is skipped and the
            ' grid can end up with fewer rows than the query returned.
            If Trim(nclR.Chart) <> "" Then
                exRowCnt = exRowCnt + 1
                spreadCodeAdd(exRowCnt, nlR, nclR)

                lblInfo.Text = " 건강보험공단 의료비용 조사 ( " & rowCnt & "/" & maxCnt & " ) 진행중..."
            End If

            ' For example, 30 of 120 rows gives 25.
            barMain.Value = (rowCnt / maxCnt) * 100
            barMain.Text = barMain.Value & " %"
        Next
        Ds.Dispose()
        Ds = Nothing

        With sprNhicList.Sheets(0)
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        End With
    End Sub
    ''' <summary>
    ''' Joins cells Col1 to Col2 with "|" after removing "|" from each value. Because the separator
    ''' is added only once the text so far is non-blank, leading empty cells vanish: "", "A", "B"
    ''' gives "A|B", while "A", "", "B" gives "A||B".
    ''' </summary>
    Private Function spreadToText(sprObj As Object, nSheet As Integer, Row As Long, Col1 As Long, Col2 As Long) As String
        Dim K As Long
        spreadToText = ""

        With sprObj.Sheets(nSheet)
            For K = Col1 To Col2
                If Trim(spreadToText) = "" Then
                    spreadToText = Replace(.Cells(Row, K).Value, "|", "")
                Else
                    spreadToText = spreadToText & "|" & Replace(.Cells(Row, K).Value, "|", "")
                End If
            Next
        End With
    End Function
    ''' <summary>
    ''' Cells are found by column header, so a renamed header in the grid design breaks the lookup.
    ''' Row is never changed here.
    ''' </summary>
    Private Sub spreadCodeAdd(ByRef Row As Long, nlR As nhicCostRecord, nclR As nhicCodeListRecord)
        Dim AA As String
        With sprNhicList.Sheets(0)
            .Cells(Row, .Columns("요양기관기호").Index).Value = nlR.Yoyangkiho
            .Cells(Row, .Columns("종별").Index).Value = nlR.yoyangGubun
            .Cells(Row, .Columns("서식").Index).Value = nlR.Weibgu

            ' The patient number is characters 2 to 8 of Chart.
            .Cells(Row, .Columns("환자번호").Index).Value = Mid(nlR.Chart, 2, 7)
            .Cells(Row, .Columns("생년성별").Index).Text = nlR.birthSex
            .Cells(Row, .Columns("입원/내원일자").Index).Value = nlR.Ymd
            .Cells(Row, .Columns("퇴원일자").Index).Value = nlR.Teymd
            .Cells(Row, .Columns("야간(공휴일)진료").Index).Value = nlR.Gonghyu
            .Cells(Row, .Columns("환자구분").Index).Value = nlR.jakYuhyung
            .Cells(Row, .Columns("질병군(DRG)번호").Index).Value = nlR.DRG
            .Cells(Row, .Columns("진료과목").Index).Value = nlR.Kwamok
            .Cells(Row, .Columns("주상병명").Index).Value = nlR.fSkCode
            .Cells(Row, .Columns("부상병명").Index).Value = nlR.lSkCode
            .Cells(Row, .Columns("주수술코드").Index).Value = nlR.SusulCode
            .Cells(Row, .Columns("산정특례진료여부").Index).Value = nlR.vCode
            .Cells(Row, .Columns("세부내역조사표 Key값").Index).Value = nlR.Ilyun

            .Cells(Row, .Columns("항목구분").Index).Value = nclR.hmCode
            .Cells(Row, .Columns("급여구분").Index).Value = nclR.Gu
            .Cells(Row, .Columns("코드구분").Index).Value = nclR.Yakgu
            .Cells(Row, .Columns("EDI코드").Index).Value = nclR.yCode
            .Cells(Row, .Columns("EDI코드명").Index).Value = nclR.ysMyung
            .Cells(Row, .Columns("1일투여량").Index).Value = nclR.nhicHaesu
            .Cells(Row, .Columns("총투여일수").Index).Value = nclR.nhicChongto
            .Cells(Row, .Columns("1회투약량").Index).Value = nclR.nhicHToyak
            .Cells(Row, .Columns("본인부담금").Index).Value = nclR.bonKumak
            .Cells(Row, .Columns("공단부담금").Index).Value = nclR.chungKumak
            .Cells(Row, .Columns("전액본인부담").Index).Value = nclR.allKumak
            .Cells(Row, .Columns("선택진료료").Index).Value = nclR.selectKumak
            .Cells(Row, .Columns("선택진료료외").Index).Value = nclR.bigupKumak
            ' Runs after every field above is written, so the Text column holds the pipe-joined
            ' values of columns 0 to 28 for this row.
            AA = spreadToText(sprNhicList, 0, Row, 0, 28)
            .Cells(Row, .Columns("Text").Index).Value = AA
        End With
    End Sub
End Class
