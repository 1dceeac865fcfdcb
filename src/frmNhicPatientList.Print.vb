' Exports the form's two list grids as a text file, an Excel workbook or a printout. A selector
' value of 1 picks sprIbList with the file prefix D; any other value picks sprWeList with prefix
' O. File names use the Yoyangno of the WKSREC entry indexed by the business code. The four
' structures declare field layouts for the two list kinds. The PList variants add row keys such as
' Auto, Saup, Chart and LineR.
Imports pelnodexCalculateStructure.ModChang
Imports pelnodexModels
Imports ConvenientLib.Common.Sqls
Imports System.Data.SqlClient
Imports System.Linq
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports pelnodexVarSetup.clsVarSetup
Imports DevExpress.Utils.VisualEffects
Imports pelnodexModCommon.modCommon
Imports FarPoint.Win.Spread

Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm


    ''' <summary>
    ''' Every field is a string, so Ilyun and Month are held as formatted text rather than numbers.
    ''' </summary>
    Public Structure iFormatRecord
        Dim Yoyangkiho As String
        Dim Ilyun As String
        Dim Month As String
        Dim Kwamok As String
        Dim Sex As String
        Dim Birth As String
        Dim Age As String
        Dim Post As String
        Dim Juso As String
        Dim fskCode As String
        Dim Sanghae As String
        Dim lskCode As String
        Dim fsusulCode As String
        Dim lsusulCode As String
        Dim Ibymd As String
        Dim Teymd As String
        Dim Kyulkwa As String
        Dim teType As String
        Dim ibLoad As String
        Dim doLoad As String
        Dim Type As String
        Dim Bigo As String
        Dim inPurpose As String
        Dim yConsult As String
        Dim yConsultPurpose As String
        Dim ADL1 As String
        Dim ADL2 As String
        Dim ADL3 As String
        Dim ADL4 As String

    End Structure


    ''' <summary>
    ''' Pairs the same survey fields with the row keys Saup, Weibgu, Chart and Yuhyung, and holds
    ''' Ilyun as a Long.
    ''' </summary>
    Public Structure iPListRecord
        Dim Auto As Double
        Dim Yoyangkiho As String
        Dim Ilyun As Long
        Dim Month As String
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Ibymd As String
        Dim Teymd As String
        Dim Suname As String
        Dim Kwamok As String
        Dim Sex As String
        Dim Birth As String
        Dim Age As String
        Dim Post As String
        Dim Juso As String
        Dim fskCode As String
        Dim lskCode As String
        Dim Sanghae As String
        Dim fsusulCode As String
        Dim lsusulCode As String
        Dim Kyulkwa As String
        Dim teType As String
        Dim ibLoad As String
        Dim doLoad As String
        Dim Type As String
        Dim Bigo As String

        '포괄 신규... : 한글(동)/영문(병원)
        Dim hosType As String
        Dim inPurpose As String
        Dim yConsult As String
        Dim yConsultPurpose As String
        Dim ADL1 As String
        Dim ADL2 As String
        Dim ADL3 As String
        Dim ADL4 As String

        Dim LineR As String

    End Structure

    ''' <summary>
    ''' Differs from iFormatRecord by a single skCode plus Jusa and Toyak. It has no Ibymd, Teymd,
    ''' result or ADL fields.
    ''' </summary>
    Public Structure wFormatRecord
        Dim Yoyangkiho As String
        Dim Ilyun As String
        Dim Month As String
        Dim Kwamok As String
        Dim Sex As String
        Dim Birth As String
        Dim Age As String
        Dim Post As String
        Dim Juso As String
        Dim skCode As String
        Dim Sanghae As String
        Dim fsusulCode As String
        Dim lsusulCode As String
        Dim Jusa As String
        Dim Toyak As String
        Dim Type As String
        Dim Bigo As String
        Dim inPurpose As String

    End Structure

    ''' <summary>
    ''' Carries Jinchal and one Ymd where iPListRecord has Ibymd and Teymd. Unlike wFormatRecord, it
    ''' keeps both fskCode and lskCode.
    ''' </summary>
    Public Structure wPListRecord
        Dim Auto As Double
        Dim Yoyangkiho As String
        Dim Ilyun As Long
        Dim Month As String
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Jinchal As String
        Dim Ymd As String
        Dim Suname As String
        Dim Kwamok As String
        Dim Sex As String
        Dim Birth As String
        Dim Age As String
        Dim Post As String
        Dim Juso As String
        Dim fskCode As String
        Dim lskCode As String
        Dim Sanghae As String
        Dim fsusulCode As String
        Dim lsusulCode As String
        Dim Jusa As String
        Dim Toyak As String
        Dim Type As String
        Dim Bigo As String

        '포괄 신규... : 한글(동)/영문(병원)
        Dim hosType As String
        Dim inPurpose As String
        Dim LineR As String

    End Structure


    Private Sub TextPrint(ByVal Saup As String, ByVal Weibgu As String, ByVal Symd As String, ByVal Eymd As String)
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            ' An empty or non-numeric Saup (Val below 1) becomes "01", so CInt(Saup) gives 1 for
            ' the WKSREC lookup.
            If Val(Saup) < 1 Then Saup = "01"

            Dim i As Integer
            Dim ListDir As String = Application.StartupPath & "\nhiclist"
            Dim fName As String
            Dim FileN As String
            Dim OutRec As String
            ' Weibgu "1" writes sprIbList to D<Yoyangno>.txt, and any other value writes sprWeList
            ' to O<Yoyangno>.txt. Both files go in the nhiclist folder under the application's
            ' startup path.
            If Trim(Weibgu) = "1" Then
                fName = ListDir & "\D" & WKSREC(CInt(Saup)).Yoyangno & ".txt"
                FileN = FreeFile()
                ' False overwrites an existing file. Text is written in the Korean ks_c_5601-1987
                ' code page rather than UTF-8.
                sw = New System.IO.StreamWriter(fName, False, System.Text.Encoding.GetEncoding("ks_c_5601-1987"))
                With sprIbList.Sheets(0)
                    For i = 0 To .RowCount - 1
                        OutRec = ""
                        ' CR-LF pairs inside the "Text Format" cell are removed and one CR-LF is
                        ' appended, so each grid row becomes exactly one line.
                        OutRec = Replace(.Cells(i, .Columns("Text Format").Index).Value, vbCrLf, "") & vbCrLf
                        sw.Write(OutRec)
                    Next
                End With
                sw.Close()
            Else
                fName = ListDir & "\O" & WKSREC(CInt(Saup)).Yoyangno & ".txt"
                FileN = FreeFile()
                sw = New System.IO.StreamWriter(fName, False, System.Text.Encoding.GetEncoding("ks_c_5601-1987"))
                With sprWeList.Sheets(0)
                    For i = 0 To .RowCount - 1
                        OutRec = ""
                        OutRec = Replace(.Cells(i, .Columns("Text Format").Index).Value, vbCrLf, "") & vbCrLf
                        sw.Write(OutRec)
                    Next
                End With
                sw.Close()
            End If

            ' The message names the folder, not the file.
            Msg(ListDir & "에 저장되었습니다.")

        Catch E As Exception
            ' Any failure, such as a missing folder, a locked file or a bad WKSREC index, closes
            ' the partly written file and shows a cancellation message instead of raising.
            If sw IsNot Nothing Then sw.Close()
            Msg("저장이 취소되었습니다.")
            Exit Sub
        End Try

    End Sub

    Private Sub ExcelPrint(ByVal saup As String, ByVal gubun As Integer)
        Dim ListDir As String = Application.StartupPath & "\nhiclist"

        Dim toDate As String = Format(Date.Now, "yyyyMMdd")

        ' A blank saup stops before the dialog opens. A non-numeric one is later forced to "01".
        If Trim(saup) = "" Then
            Msg("사업자가 없습니다.!!")
            Exit Sub
        End If

        Try
            If Val(saup) < 1 Then saup = "01"

            Dim dlg As New SaveFileDialog

            ' The dialog starts in nhiclist and proposes the same D or O name as the text export,
            ' with an .xls extension.
            dlg.InitialDirectory = ListDir & "\"

            dlg.Filter = "xls files (*.xls)|*.xls|xlsx files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            If gubun = 1 Then
                dlg.FileName = "D" & WKSREC(CInt(saup)).Yoyangno & ".xls"
            Else
                dlg.FileName = "O" & WKSREC(CInt(saup)).Yoyangno & ".xls"
            End If

            dlg.Title = "환자 조사표"

            ' Cancelling the dialog writes nothing and shows no message.
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If gubun = 1 Then
                    ' gubun 1 exports sprIbList and any other value sprWeList, matching the text
                    ' export's choice of grid.
                    sprIbList.SaveExcel(dlg.FileName, FarPoint.Excel.ExcelSaveFlags.SaveCustomRowHeaders Or FarPoint.Excel.ExcelSaveFlags.SaveAsFiltered)
                Else
                    sprWeList.SaveExcel(dlg.FileName, FarPoint.Excel.ExcelSaveFlags.SaveCustomRowHeaders Or FarPoint.Excel.ExcelSaveFlags.SaveAsFiltered)
                End If
                Msg("저장이 완료되었습니다.")
            End If

        Catch ex As Exception
            ' Any save error is reported as a cancellation, and no exception leaves the method.
            Msg("저장이 취소되었습니다.")
            Exit Sub
        End Try

    End Sub

    Private Sub PaperPrint(ByVal saup As String, ByVal gubun As Integer, Optional ByVal dialogChk As Boolean = False)
        Dim tTitle As String = ""
        Dim tPage As String = ""
        Dim tTitleF As String = ""
        Dim tPageF As String = ""
        Dim sheetV As FarPoint.Win.Spread.FpSpread
        ' Header style strings for the title and the page number. Below, /c centers the title and
        ' /r right-aligns the page text.
        tTitleF = tTitleF & "/fn""돋움""/fz""16""/fb1/fi0/fu1/fk0/fs1"       ' 프린트시 보고서 제목
        tPageF = tPageF & "/fn""돋움""/fz""10""/fb1/fi0/fu0/fk0/fs2"            ' 프린트시 페이지 번호 출력

        ' gubun 1 prints sprIbList with the inpatient title, and any other value prints sprWeList
        ' with the outpatient title. An empty sheet stops with a message before any print settings
        ' change.
        If gubun = 1 Then
            If sprIbList.Sheets(0).RowCount = 0 Then
                Msg("인쇄할 데이터가 존재하지 않습니다.!!")
                Exit Sub
            End If
            tTitle = "/c" & tTitleF & "환자(입원) 조사표 /n /n"
            tPage = "/r" & tPageF & "page: /p///pc"
            sheetV = sprIbList
        Else
            If sprWeList.Sheets(0).RowCount = 0 Then
                Msg("인쇄할 데이터가 존재하지 않습니다.!!")
                Exit Sub
            End If
            tTitle = "/c" & tTitleF & "환자(외래) 조사표 /n /n"
            tPage = "/r" & tPageF & "page: /p///pc"
            sheetV = sprWeList
        End If

        ' The settings are stored on the sheet's PrintInfo, so they stay on the grid after this
        ' print.
        With sheetV.Sheets(0).PrintInfo
            .Header = tTitle & tPage
            .Margin.Left = 10
            .Margin.Right = 10
            .Margin.Top = 30
            .Margin.Bottom = 20
            .ShowBorder = True
            .Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape
            .PrintType = FarPoint.Win.Spread.PrintType.All
            .Preview = False
            .Centering = FarPoint.Win.Spread.Centering.Horizontal
            Dim smartRules As New FarPoint.Win.Spread.SmartPrintRulesCollection
            ' Lets smart printing scale from 100% down to 30% in 1% steps.
            Dim scale As New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.All, 1, 0.3, 0.01)
            smartRules.Add(scale)
            .SmartPrintRules = smartRules
            ' One page wide and up to 1000 pages tall: the sheet shrinks to fit its width, while
            ' rows run onto as many pages as needed.
            .SmartPrintPagesWide = 1
            .SmartPrintPagesTall = 1000
            .UseSmartPrint = True

            ' dialogChk only decides whether the printer dialog appears. PrinterSet passes True.
            If dialogChk = True Then
                .ShowPrintDialog = True
            Else
                .ShowPrintDialog = False
            End If

            sheetV.SafePrint(sheetV, 0)

        End With

    End Sub

    Private Sub PrinterSet()
        Dim saup As String
        Dim gubun As Integer
        ' The business code is the first two characters of the combo text, and a non-numeric code
        ' becomes "00".
        saup = Microsoft.VisualBasic.Left(Trim(cmbSaup.Text), 2)
        If Val(saup) < 1 Then saup = "00"
        ' The OptIb option selects the first grid (1); otherwise 2 selects the second.
        gubun = IIf(OptIb.Checked = True, 1, 2)
        PaperPrint(saup, gubun, True)
    End Sub

    Private Sub frmNhicPatientList_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Logout is recorded through LoginLogInsert_Out only when plogAuto is positive, before the
        ' form disposes itself.
        If busrR.plogAuto > 0 Then LoginLogInsert_Out(CInt(busrR.plogAuto))
        Me.Dispose()
    End Sub

End Class
