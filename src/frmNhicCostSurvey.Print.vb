' The code runs the outpatient and inpatient collection passes and exports the resulting grid to
' paper, an Excel file or a text file. wereCalculate and IbwonStart each run one query and walk
' every returned row, pumping UI messages and updating a status label and progress bar. Each row
' goes to a per-chart calculation routine, and a True result from any chart makes the whole pass
' return True. nhicPrint picks the output path from option buttons, and each path stops when the
' sheet holds no data rows. The text path writes into a "nhicost" folder under the startup path,
' which directoryCheck creates first.
Imports System
Imports System.IO
Imports System.IO.StreamReader
Imports System.Data.SqlClient
Imports System.Text
Imports pelnodexModCommon
Imports pelnodexCalculateStructure
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.SheetView

Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Holds one code line read from a DataRow with ncl_ columns, plus nhic* fields derived from it
    ''' in dataReadFromDr.
    ''' </summary>
    Private Structure nhicCodeListRecord
        Dim Auto As Double
        Dim nlAuto As Double
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Ymd As String
        Dim Ilyun As Integer
        Dim Dup As Integer
        Dim inKey As String
        Dim ysCode As String
        Dim yCode As String
        Dim ysMyung As String
        Dim hCode As String
        Dim mCode As String
        Dim ohCode As String
        Dim omCode As String
        Dim hmCode As String
        Dim weCode As String
        Dim Gu As String
        Dim Yakgu As String
        Dim Gasan As String
        Dim Ilto As Double
        Dim Haesu As Integer
        Dim hToyak As Double
        Dim Chongto As Integer
        Dim Danga As Double
        Dim Kumak As Double
        Dim bonKumak As Double
        Dim chungKumak As Double
        Dim allKumak As Double
        Dim selectKumak As Double
        Dim bigupKumak As Double
        Dim Hanbang As String
        Dim bonIndex As String
        Dim nhicGu As String
        Dim nhicHaesu As Double
        Dim nhicChongto As Integer
        Dim nhicHToyak As Double

        Sub Initialize()
            Auto = 0
            nlAuto = 0
            Saup = ""
            Weibgu = ""
            Chart = ""
            Yuhyung = ""
            Ymd = ""
            Ilyun = 0
            Dup = 0
            inKey = ""
            ysCode = ""
            yCode = ""
            ysMyung = ""
            hCode = ""
            mCode = ""
            ohCode = ""
            omCode = ""
            hmCode = ""
            weCode = ""
            Gu = ""
            Yakgu = ""
            Gasan = ""
            Ilto = 0
            Haesu = 0
            hToyak = 0
            Chongto = 0
            Danga = 0
            Kumak = 0
            bonKumak = 0
            chungKumak = 0
            allKumak = 0
            selectKumak = 0
            bigupKumak = 0
            Hanbang = ""
            bonIndex = ""
            nhicGu = ""
            nhicHaesu = 0
            nhicChongto = 0
            nhicHToyak = 0
        End Sub

        ''' <summary>
        ''' Maps Gu to a category: "1", "2", "5", "8" and "9" give "4", "3" gives "3", and anything
        ''' else, including an empty Gu, gives "1". For example, Gu "7" yields "1".
        ''' </summary>
        Private Function nhicGuSeek(Gu As String) As String
            Dim rtnVal As String

            Select Case UCase(Gu)
                Case "1", "2", "5", "8", "9"
                    rtnVal = "4"
                Case "3"
                    rtnVal = "3"
                Case Else
                    rtnVal = "1"
            End Select

            Return rtnVal
        End Function

        Sub dataReadFromDr(dR As DataRow)
            ' Resetting first means the early return on a blank chart leaves no values from a
            ' previously read row in the record.
            Initialize()

            ' Appending "" turns a DBNull text column into an empty string before Trim, so null
            ' text fields become "".
            Saup = Trim(dR!ncl_saup & "")
            Weibgu = Trim(dR!ncl_weibgu & "")
            Chart = Trim(dR!ncl_chart & "")
            ' With a blank chart, only Saup, Weibgu and Chart are set; nhicGu stays "" rather than
            ' the "1" nhicGuSeek would give.
            If Trim(Chart) = "" Then Return
            Yuhyung = Trim(dR!ncl_yuhyung & "")
            Ymd = Trim(dR!ncl_ymd & "")
            ' Numeric columns are converted by late binding into the field types; Integer fields
            ' such as Ilyun, Dup, Haesu and Chongto take Visual Basic's banker's rounding, so 2.5
            ' becomes 2.
            Ilyun = dR!ncl_ilyun
            Dup = dR!ncl_dup
            inKey = Trim(dR!ncl_inkey & "")

            ysCode = Trim(dR!ncl_yscode & "")
            yCode = Trim(dR!ncl_ycode & "")
            ysMyung = Trim(dR!ncl_ysmyung & "")

            hCode = Trim(dR!ncl_hcode & "")
            mCode = Trim(dR!ncl_mcode & "")
            ohCode = Trim(dR!ncl_ohcode & "")
            omCode = Trim(dR!ncl_omcode & "")
            hmCode = Trim(dR!ncl_hmcode & "")
            weCode = Trim(dR!ncl_wecode & "")

            Gu = Trim(dR!ncl_gu & "")
            Yakgu = Trim(dR!ncl_yakgu & "")
            Gasan = Trim(dR!ncl_gasan & "")
            Ilto = dR!ncl_ilto
            Haesu = dR!ncl_haesu
            hToyak = dR!ncl_htoyak
            Chongto = dR!ncl_chongto
            Danga = dR!ncl_danga

            Kumak = dR!ncl_kumak
            bonKumak = dR!ncl_bonkumak
            chungKumak = dR!ncl_chungkumak
            allKumak = dR!ncl_allkumak
            selectKumak = dR!ncl_selectkumak
            bigupKumak = dR!ncl_bigupkumak

            Hanbang = Trim(dR!ncl_hanbang & "")
            nhicGu = nhicGuSeek(Gu)

            ' Yakgu chooses the source of nhicHaesu. "8" copies Ilto, which is a Double, so 1.5
            ' stays 1.5. "3" and "4" copy Haesu and also copy hToyak into nhicHToyak. Any other
            ' value copies only Haesu and leaves nhicHToyak at 0.
            Select Case Trim(Yakgu)
                Case "8"
                    nhicHaesu = Ilto

                Case "3", "4"
                    nhicHaesu = Haesu
                    nhicHToyak = hToyak

                Case Else
                    nhicHaesu = Haesu
            End Select

            ' Copied regardless of which Yakgu branch ran.
            nhicChongto = Chongto
        End Sub
    End Structure

    Partial Private Structure nhicCostRecord
        Dim Auto As Double
        Dim Yoyangkiho As String
        Dim yoyangGubun As String
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Jongbl As String
        Dim jakYuhyung As String
        Dim Suname As String
        Dim Jumin As String
        Dim Ymd As String
        Dim Teymd As String
        Dim Gonghyu As String
        Dim Ilsu As Integer
        Dim DRG As String
        Dim Kwamok As String
        Dim fSkCode As String
        Dim lSkCode As String
        Dim SusulCode As String
        Dim vCode As String
        Dim Ilyun As Integer
        Dim nhicText As String
        Dim nhicSubText As String
        Dim birthSex As String

        ''' <summary>
        ''' The code-line array is declared but not sized here, so it is Nothing until something
        ''' allocates it.
        ''' </summary>
        Dim nclR() As nhicCodeListRecord
    End Structure

    ''' <summary>
    ''' Handles outpatient collection. The query comes from unionQuerySetting; an empty query
    ''' returns False before the progress bar is touched. The query runs against selR.jinryoDbName,
    ''' and no returned rows also gives False.
    ''' </summary>
    Private Function wereCalculate(selR As frmNhicCostSurvey.selectRecord, Saup As String, Optional Hanbang As Boolean = False) As Boolean
        Dim Wsql As String, comDt As DataTable
        Dim wasCalculate As Boolean = False

        Wsql = unionQuerySetting(selR, Saup, Hanbang)
        If Trim(Wsql) = "" Then Return False

        barMain.Value = 0
        barMain.Text = ""

        Dim nRec As Integer = 0
        comDt = My_SELECT(myCon, Wsql, selR.jinryoDbName)
        If comDt.Rows.Count < 1 Then
            comDt.Dispose() : comDt = Nothing

            Return False
        End If
        nRec = comDt.Rows.Count
        Dim wRec As Integer = 0

        ' Once any chart calculates, wasCalculate stays True for the rest of the run.
        For Each comRow As DataRow In comDt.Rows
            ' DoEvents lets the label and bar repaint during the long loop, and it also lets other
            ' form events run between rows.
            Application.DoEvents()

            wRec += 1
            Dim Weibgu As String = Trim(comRow!jr_weibgu & "")
            Dim Chart As String = Trim(comRow!jr_chart & "")
            Dim Yuhyung As String = Trim(comRow!jr_yuhyung & "")
            Dim Jinchal As String = ""
            ' Jinchal is read only when this Saup's setup has kSetup10 "M" or kSetup28 "Y",
            ' compared case-insensitively; otherwise an empty Jinchal is passed. CInt(Saup)
            ' indexes WKSREC, so Saup must be numeric text.
            If UCase(Trim(WKSREC(CInt(Saup)).kSetup10)) = "M" Or UCase(Trim(WKSREC(CInt(Saup)).kSetup28)) = "Y" Then
                Jinchal = Trim(comRow!jr_jinchal & "")
            End If
            Dim Ymd As String = Trim(comRow!jr_ymd & "")
            Dim Suname As String = Trim(comRow!jr_suname & "")
            lblInfo.Text = "외래데이터 집계중(" & wRec & "/" & nRec & ") 차트번호:" & Chart & " 수진자명:" & Suname & " 진료일자:" & Format(Val(Ymd), "0000년 00월 00일")

            If wereChartCalculate(selR, Saup, Weibgu, Chart, Yuhyung, Ymd, Jinchal, Hanbang) = True Then wasCalculate = True

            ' Row 1 of 3 gives 1 / 3 * 100 = 33.3..., converted to the bar's value; the last row
            ' always gives 100.
            barMain.Value = wRec / nRec * 100
            barMain.Text = barMain.Value & " %"
        Next

        comDt.Dispose() : comDt = Nothing

        Return wasCalculate
    End Function

    ''' <summary>
    ''' Handles inpatient collection. It joins it and ich on chart and admission date, keeping rows
    ''' with ch_gubun '2' and ch_jabo below '1' whose discharge year equals the first four
    ''' characters of selR.Sym.
    ''' </summary>
    Private Function IbwonStart(selR As frmNhicCostSurvey.selectRecord) As Boolean
        Dim comRow As DataRow, comDt As DataTable
        Dim tmpSql As String
        Dim Calculate As Boolean = False
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Suname As String
        Dim Ymd As String
        Dim Teymd As String
        Dim Yuhyung As String
        Dim Drg As String
        Dim Sanggubun As String
        Dim Jinchal As String

        barMain.Value = 0
        barMain.Text = ""

        tmpSql = " SELECT DISTINCT it_chart, it_suname, it_ibymd, it_teymd, it_drgcode, ch_yuhyung, it_sanggubun, it_jinchal, ch_saup FROM it, ich "
        tmpSql = tmpSql & " WHERE it_chart = ch_chart "
        tmpSql = tmpSql & " AND it_ibymd = ch_ibymd "
        tmpSql = tmpSql & " AND ch_gubun = '2' "
        ' The Saup filter applies only when HanbangYn is False; otherwise every Saup is returned,
        ' and each row's own ch_saup is passed on.
        If WSREC.HanbangYn = False Then
            tmpSql = tmpSql & " AND ch_saup = '" & selR.Saup & "' "
        End If
        tmpSql = tmpSql & " AND ch_jabo < '1' "
        tmpSql = tmpSql & " AND LEFT(it_teymd, 4) IN ( '" & Strings.Left(selR.Sym, 4) & "' ) "
        If Trim(selR.Chart) <> "" Then
            ' The chart is escaped with MySqlHelper.EscapeString before being embedded in the SQL
            ' text.
            tmpSql = tmpSql & " AND it_chart = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(selR.Chart) & "' "
        End If
        ' Ordering keeps each chart's stays together and in admission order as the loop reaches
        ' them.
        tmpSql = tmpSql & " ORDER BY it_chart ASC, ch_yuhyung ASC, it_ibymd ASC "

        ' This query runs against WSREC.DBDir, whereas the outpatient pass uses selR.jinryoDbName.
        comDt = My_SELECT(myCon, tmpSql, WSREC.DBDir)
        If comDt.Rows.Count < 1 Then
            comDt.Dispose() : comDt = Nothing

            Return False
        End If

        Dim nRec As Long = comDt.Rows.Count, wRec As Long = 0

        For Each comRow In comDt.Rows
            Application.DoEvents()

            wRec = wRec + 1

            Saup = Trim(comRow!ch_saup & "")
            ' Every inpatient row is passed with Weibgu fixed to "1".
            Weibgu = "1"
            Chart = Trim(comRow!it_chart & "")
            Yuhyung = Trim(comRow!ch_yuhyung & "")
            Ymd = Format(comRow!it_ibymd & "", "")
            Teymd = Format(comRow!it_teymd & "", "")
            Drg = Trim(comRow!it_drgcode & "")
            Suname = Trim(comRow!it_suname & "")
            Sanggubun = Trim(comRow!it_sanggubun & "")
            Jinchal = Trim(comRow!it_jinchal & "")

            ' Val turns the digit string into a number that the picture splits into groups, so
            ' 12345678 shows as 1234년 56월 78일; a non-numeric Ymd gives Val 0 and shows zeros.
            lblInfo.Text = "입원데이터 집계중(" & wRec & "/" & nRec & ")   차트번호:" & Chart & "   수진자명:" & Suname & "   입원일자:" & Format(Val(Ymd), "0000년 00월 00일") & "   퇴원일자:" & Format(Val(Teymd), "0000년 00월 00일")

            ' As in the outpatient loop, the result is sticky: one successful chart makes the
            ' whole run return True.
            If ibwonChartCalculate(selR, Saup, Weibgu, Chart, Yuhyung, Ymd, Teymd, Jinchal, Drg, Sanggubun) = True Then Calculate = True

            barMain.Value = wRec / nRec * 100
            barMain.Text = barMain.Value & " %"
        Next

        comDt.Dispose() : comDt = Nothing

        Return Calculate
    End Function

    Private Sub directoryCheck()
        ' The folder is created only when absent; textPrint's output path depends on it existing.
        Dim folderName As String = Application.StartupPath & "\nhicost"

        If Directory.Exists(folderName) = False Then
            Directory.CreateDirectory(folderName)
        End If
    End Sub

    ''' <summary>
    ''' directoryCheck runs before every output path. Text is the fallback when neither paper nor
    ''' Excel is checked, and sheet 0 is always used.
    ''' </summary>
    Private Sub nhicPrint()
        Dim nSheet As Integer = 0

        Call directoryCheck()

        If optPaper.Checked = True Then
            Call paperPrint(nSheet)

        ElseIf optExcel.Checked = True Then
            Call excelPrint(nSheet)

        Else
            Call textPrint(nSheet)
        End If
    End Sub

    Private Sub paperPrint(nSheet As Integer)
        ' GetLastNonEmptyRow returns -1 for a sheet without data, so an empty grid stops here with
        ' a message.
        If sprNhicList.Sheets(nSheet).GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
            MsgBox("조회후 작업하세요.!!", vbInformation, "샘플 시스템")
            Exit Sub
        End If

        ' The returned code is not used here; the call only shows its message when the combo has
        ' no Saup prefix.
        Call yoyangKihoSeek()

        If Not paperPrintFromSrpead(nSheet) Then
            MsgBox("출력 작업이 실패하였습니다.!!", vbInformation, "샘플 시스템")
            Exit Sub
        End If

        MsgBox("출력 작업을 완료하였습니다.!!", vbInformation, "샘플 시스템")
    End Sub

    ''' <summary>
    ''' Prints through a separate FpSpread that receives sprNhicList's sheet and its own print
    ''' settings. Header and footer are both placed in Header using Spread print control codes: /n
    ''' starts a new line, /l and /r set alignment, and /p and /pc insert the page number and page
    ''' count.
    ''' </summary>
    Private Function paperPrintFromSrpead(nSheet As Integer) As Boolean
        Dim Font As String = "/fn""돋움""/fz""16""/fb1/fi0/fu1/fk0/fs1"
        Dim Header As String, Footer As String
        Dim printDate As String = Format(Now(), "yyyy-MM-dd")

        Header = Font & "/f1/" & "건강보험공단 의료비용 조사" & "/n /n"
        Footer = "/f2/l" & "/n/f2/l출력일자 : " & printDate & "/r" & "Page: /p//" & "/pc" & " /n"

        With sprNhicList
            Dim ssPrint As New FarPoint.Win.Spread.FpSpread
            Dim sheet As New FarPoint.Win.Spread.SheetView

            sheet = .Sheets(nSheet)
            ssPrint.Sheets.Add(sheet)

            With ssPrint.Sheets(0)
                With .PrintInfo
                    .Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape  '출력방향(landscape->가로, portrait->세로)
                    .ShowGrid = True
                    .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show
                    .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Show
                    .ShowColor = True
                    .ShowBorder = True
                    .ShowShadows = False
                    .Margin.Top = 40
                    .PrintType = FarPoint.Win.Spread.PrintType.All

                    ' Smart print tries landscape and scaling in 0.01 steps between factors 1 and
                    ' 2 to fit one page wide; 1000 pages tall leaves height practically unbounded.
                    Dim rules As New FarPoint.Win.Spread.SmartPrintRulesCollection
                    rules.Add(New FarPoint.Win.Spread.LandscapeRule(FarPoint.Win.Spread.ResetOption.None))
                    rules.Add(New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.All, 1, 2, 0.01))
                    .SmartPrintRules = rules
                    .SmartPrintPagesWide = 1
                    .SmartPrintPagesTall = 1000
                    .UseSmartPrint = True

                    .Centering = FarPoint.Win.Spread.Centering.Horizontal

                    .Header = Header & Footer

                    ' The function returns True once SafePrint returns; it has no error handling
                    ' of its own.
                    ssPrint.SafePrint(ssPrint, 0)
                End With
            End With
        End With

        Return True
    End Function

    Private Sub excelPrint(nSheet As Integer)
        Dim dlgSave As New SaveFileDialog

        If sprNhicList.Sheets(nSheet).GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
            MsgBox("조회후 작업하세요.!!", vbInformation, "샘플 시스템")
            Exit Sub
        End If

        ' The default file name is the selected Saup's Yoyangno plus ".xls". exFile is passed
        ' ByRef, so after the dialog it holds the chosen path shown in the completion message.
        Dim exFile As String = yoyangKihoSeek() & ".xls"
        If Not excelPrintFromSpread(nSheet, exFile) Then
            MsgBox("엑셀저장 작업이 실패하였습니다.!!", vbInformation, "샘플 시스템")
            Exit Sub
        End If

        MsgBox("엑셀저장 작업을 완료하였습니다.!!" & vbCrLf & vbCrLf & "저장위치:" & exFile, vbInformation, "샘플 시스템")
    End Sub

    ''' <summary>
    ''' Cancelling the dialog returns False, so the caller shows the failure message; any exception
    ''' while saving also returns False.
    ''' </summary>
    Private Function excelPrintFromSpread(nSheet As String, ByRef exFile As String) As Boolean
        Dim dlgSave As New SaveFileDialog

        Try
            With dlgSave
                .Filter = "Microsoft Excel 통합문서 (*.xls)|*.xls|(*.csv)|*.csv"

                .FileName = exFile

                If dlgSave.ShowDialog <> Windows.Forms.DialogResult.OK Then Return False

                exFile = .FileName
            End With

            sprNhicList.SaveExcel(exFile, 4)

            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes the first two characters of the combo text as the Saup number. For example, "03..."
    ''' gives 3 and returns WKSREC(3).Yoyangno. A prefix whose Val is 0, including non-numeric text,
    ''' shows a message and returns "".
    ''' </summary>
    Private Function yoyangKihoSeek() As String
        Dim Saup As String, yoyangKiho As String

        Saup = Strings.Left(Me.cmbSaup.Text, 2)
        If Val(Saup) = 0 Then
            MsgBox("사업자가 없습니다.!!", vbInformation, "샘플 시스템")
            Return ""
        End If

        yoyangKiho = WKSREC(CInt(Saup)).Yoyangno

        Return yoyangKiho
    End Function

    Private Sub textPrint(nSheet As Integer)
        If sprNhicList.Sheets(nSheet).GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
            MsgBox("조회후 작업하세요.!!", vbInformation, "샘플 시스템")
            Exit Sub
        End If

        Dim Filename As String = yoyangKihoSeek()
        ' The file is named after Yoyangno, and the StreamWriter opens it with append set to
        ' False, so a later run overwrites it.
        Dim printFile As String = Application.StartupPath & "\nhicost\" & Filename & ".txt"

        If Not textPrintFromSpread(0, printFile) Then
            MsgBox("파일저장 작업이 실패하였습니다.!!", vbInformation, "샘플 시스템")
            Exit Sub
        End If

        MsgBox("파일저장 작업을 완료하였습니다.!!" & vbCrLf & vbCrLf & "저장위치:" & printFile, vbInformation, "샘플 시스템")
    End Sub

    ''' <summary>
    ''' Writes the "Text" column of every row from 0 through the last non-empty row as one line
    ''' each, in the ks_c_5601-1987 code page. A cell with no value writes an empty line. Any
    ''' exception returns False.
    ''' </summary>
    Private Function textPrintFromSpread(nSheet As Integer, textFile As String) As Boolean
        Dim oStreamWriter As StreamWriter = Nothing
        Dim lCount As Long
        Dim strLine As String

        Try
            oStreamWriter = New StreamWriter(textFile, False, System.Text.Encoding.GetEncoding("ks_c_5601-1987"))
            With Me.sprNhicList.Sheets(nSheet)
                For lCount = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    strLine = .Cells(CInt(lCount), .Columns("Text").Index).Value

                    oStreamWriter.WriteLine(strLine)
                Next
            End With
            ' Finally closes the writer again; closing an already closed StreamWriter does
            ' nothing, and on failure it releases the file.
            oStreamWriter.Close()

            Return True
        Catch ex As Exception
            Return False
        Finally
            If oStreamWriter IsNot Nothing Then oStreamWriter.Close()
        End Try
    End Function

    ''' <summary>
    ''' Looks up wj by chart and returns wj_csuname, passing the decrypted jumin back through Jumin.
    ''' Decryption uses Decryptsql in the query, then DecryptValue with wj_enctype. Only the first
    ''' row is used; no row gives "" for both.
    ''' </summary>
    Public Function wjSunameSeek(Chart As String, Optional ByRef Jumin As String = "") As String
        Dim tmpSql As String

        tmpSql = " SELECT " & Decryptsql("wj_jumin", "wj_jumin") & ", wj_enctype, wj_csuname FROM wj "
        tmpSql = tmpSql & " WHERE wj_chart = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Chart & "") & "' "
        Dim comDt As DataTable = My_SELECT(myCon, tmpSql, WSREC.DBDir)
        If comDt.Rows.Count = 0 Then
            Jumin = ""
            wjSunameSeek = ""
        Else
            Jumin = DecryptValue(Trim(comDt.Rows(0).Item("wj_jumin") & ""), Trim(comDt.Rows(0).Item("wj_enctype") & ""))
            wjSunameSeek = Trim(comDt.Rows(0).Item("wj_csuname") & "")
        End If
        comDt = Nothing
    End Function

    Private Sub pnlTop_Click(sender As Object, e As EventArgs) Handles pnlTop.Click
        ' A click on the panel toggles the chart box between shown and hidden.
        If Me.txtChart.Visible = True Then
            Me.txtChart.Visible = False
            Exit Sub
        End If

        Me.txtChart.Visible = True
    End Sub

    Private Sub lblTitle_MouseClick(sender As Object, e As MouseEventArgs) Handles lblTitle.MouseClick
        ' Only a right-click on the title toggles the chart box; other buttons do nothing.
        If e.Button = MouseButtons.Right Then
            If Me.txtChart.Visible = True Then
                Me.txtChart.Visible = False
                Exit Sub
            End If

            Me.txtChart.Visible = True
        End If
    End Sub
End Class
