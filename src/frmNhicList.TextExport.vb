' Saves the rows of a spreadsheet sheet as text files, builds a claim-list record from a database
' row, and converts a one-character code into one of three output codes. textPrint is the entry
' point: it checks that the sheet has data, then calls textPrintFromSpread twice. The first call
' writes the requested sheet, and the second writes a detail file that shares the same base name.
' nlReadFromDr and nhicGuSeek are independent helpers that do not touch the spreadsheet.
Option Strict Off
Option Explicit On

Imports pelnodexCalculateStructure.nhicStruct
Imports FarPoint.Win.Spread
Imports System.Text
Imports pelnodexControls
Imports pelnodexModels.pelnodexModel.nhicModModel
Imports pelnodexModels.pelnodexModel.calcModModel
Imports pelnodexModels
Imports pelnodexModCommon

Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Both output files sit in the nhiclist folder under the application's startup path and are
    ''' named after the value returned by yoyangKihoSeek. The detail file only adds a "_세부" suffix
    ''' to that name. The completion message shows only the main file's path.
    ''' </summary>
    Private Sub textPrint(nSheet As Integer)
        ' GetLastNonEmptyRow gives a negative value when the sheet has no data cells, so the user
        ' is stopped here before any file is created or overwritten.
        If sprNhicList.Sheets(nSheet).GetLastNonEmptyRow(NonEmptyItemFlag.Data) < 0 Then
            MsgBox("조회후 작업하세요.!!", vbInformation + vbOKOnly, "가 람 정 보 (주)")
            Exit Sub
        End If
        Dim nlFileName As String = yoyangKihoSeek()
        ' StreamWriter does not create missing folders, so if nhiclist does not exist the save
        ' throws, textPrintFromSpread returns False, and the failure message appears.
        Dim fileName As String = System.Windows.Forms.Application.StartupPath + "\nhiclist\" & nlFileName & ".txt"
        If textPrintFromSpread(nSheet, fileName) = False Then
            MsgBox("파일저장 작업이 실패하였습니다.!!", vbInformation + vbOKOnly, "가 람 정 보 (주)")
        Else
            Dim fileName2 As String = System.Windows.Forms.Application.StartupPath + "\nhiclist\" & nlFileName & "_세부.txt"
            ' The detail file always comes from sheet 2, whatever sheet was passed in. It is
            ' written only after the main file saved, and if this second save fails the failure
            ' message is shown instead of the completion message.
            If textPrintFromSpread(2, fileName2) = False Then
                MsgBox("파일저장 작업이 실패하였습니다.!!", vbInformation + vbOKOnly, "가 람 정 보 (주)")
            Else
                MsgBox("파일저장 작업을 완료하였습니다.!!" + vbCrLf & vbCrLf & "저장위치:" & fileName, vbInformation + vbOKOnly, "가 람 정 보 (주)")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the "Text" column of each row, from row 0 through the last row holding data, as one
    ''' line, and replaces any existing file. Any exception is swallowed and reported only as False.
    ''' Because the encoding is the Korean code page ks_c_5601-1987, Hangul text is written in that
    ''' code page rather than UTF-8.
    ''' </summary>
    Private Function textPrintFromSpread(nSheet As Integer, textFile As String) As Boolean
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            sw = New System.IO.StreamWriter(textFile, False, System.Text.Encoding.GetEncoding("ks_c_5601-1987"))
            With sprNhicList.Sheets(nSheet)
                ' The bound comes from the sheet itself, so if the last data row is 4, exactly
                ' five lines are written. An empty cell in between yields an empty line, which
                ' keeps line positions equal to row positions.
                For iRow As Long = 0 To .GetLastNonEmptyRow(NonEmptyItemFlag.Data)
                    Dim textLine As String = .Cells(iRow, .Columns("Text").Index).Value
                    sw.WriteLine(textLine)
                Next
            End With
            ' Close flushes the buffered text to disk; returning without it could leave the file
            ' short or empty.
            sw.Close()
            Return True

        Catch ex As Exception
            ' Closing here releases the file handle, but lines already written before the error
            ' stay in the file.
            If sw IsNot Nothing Then sw.Close()
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Copies one row whose columns carry the nl_ prefix into a freshly initialized nhicListRecord.
    ''' Text fields are concatenated with "" so that a DBNull becomes an empty string before
    ''' trimming. Numeric fields are assigned straight from the row with no such guard.
    ''' </summary>
    Private Function nlReadFromDr(dR As DataRow) As nhicListRecord
        Dim retR As New nhicListRecord
        retR.Initialize()

        retR.Yoyangkiho = Trim("" & dR("nl_yoyangkiho"))
        retR.yoyangGubun = Trim("" & dR("nl_yoyanggubun"))
        retR.Saup = Trim("" & dR("nl_saup"))
        retR.Weibgu = Trim("" & dR("nl_weibgu"))
        retR.Chart = Trim("" & dR("nl_chart"))
        retR.Yuhyung = Trim("" & dR("nl_yuhyung"))
        retR.Jongbl = Trim("" & dR("nl_jongbl"))
        retR.jakYuhyung = Trim("" & dR("nl_jakyuhyung"))
        retR.Suname = Trim("" & dR("nl_suname"))
        ' The stored value is trimmed first and then passed, together with WSREC.Setup237, to
        ' DecryptValue; the record keeps only the returned value.
        retR.Jumin = DecryptValue(Trim("" & dR("nljumin")), WSREC.Setup237)
        retR.Ymd = Trim("" & dR("nl_ymd"))
        retR.Teymd = Trim("" & dR("nl_teymd"))
        retR.Gonghyu = Trim("" & dR("nl_gonghyu"))
        ' Under Option Strict Off this assignment is converted late, at run time, to whatever type
        ' Ilsu has.
        retR.Ilsu = dR("nl_ilsu")
        retR.DRG = Trim("" & dR("nl_drg"))
        retR.Kwamok = Trim("" & dR("nl_kwamok"))
        retR.fSkCode = Trim("" & dR("nl_fskcode"))
        retR.lSkCode = Trim("" & dR("nl_lskcode"))
        retR.SusulCode = Trim("" & dR("nl_susulcode"))
        retR.vCode = Trim("" & dR("nl_vcode"))
        retR.Ilyun = dR("nl_ilyun")
        '20 항목에서 1) 진찰료 2) 입원료 3) 식대료 4) 투약및조제료 5) 주사료 6) 마취료 7) 수술료 8) 검사료 9) 영상진단료 10) 방사선치료료 11) 치료재료대 12) 처치 및 수술료 13) 정신요법료 14) 재활

        retR.subR(1).bonKumak = dR("nl_jinchal_bon") '진찰료(1)
        ' Each slot from 1 to 26 reads four columns that share a prefix and end in _bon, _chung,
        ' _100 and _bigup. These fill bonKumak, chungKumak, allKumak and bigupKumak. Slot 0 is
        ' left as Initialize set it.
        retR.subR(1).chungKumak = dR("nl_jinchal_chung")
        retR.subR(1).allKumak = dR("nl_jinchal_100")
        retR.subR(1).bigupKumak = dR("nl_jinchal_bigup")

        retR.subR(2).bonKumak = dR("nl_ibwon_bon") '입원료(2)
        retR.subR(2).chungKumak = dR("nl_ibwon_chung")
        retR.subR(2).allKumak = dR("nl_ibwon_100")
        retR.subR(2).bigupKumak = dR("nl_ibwon_bigup")

        retR.subR(3).bonKumak = dR("nl_diet_bon") '식대료(3)
        retR.subR(3).chungKumak = dR("nl_diet_chung")
        retR.subR(3).allKumak = dR("nl_diet_100")
        retR.subR(3).bigupKumak = dR("nl_diet_bigup")

        retR.subR(4).bonKumak = dR("nl_toyak_bon") '투약및조제료(4)
        retR.subR(4).chungKumak = dR("nl_toyak_chung")
        retR.subR(4).allKumak = dR("nl_toyak_100")
        retR.subR(4).bigupKumak = dR("nl_toyak_bigup")

        retR.subR(5).bonKumak = dR("nl_jusa_bon") '주사료(5)
        retR.subR(5).chungKumak = dR("nl_jusa_chung")
        retR.subR(5).allKumak = dR("nl_jusa_100")
        retR.subR(5).bigupKumak = dR("nl_jusa_bigup")

        retR.subR(6).bonKumak = dR("nl_machi_bon") '마취료(6)
        retR.subR(6).chungKumak = dR("nl_machi_chung")
        retR.subR(6).allKumak = dR("nl_machi_100")
        retR.subR(6).bigupKumak = dR("nl_machi_bigup")

        retR.subR(7).bonKumak = dR("nl_susul_bon") '수술료
        retR.subR(7).chungKumak = dR("nl_susul_chung")
        retR.subR(7).allKumak = dR("nl_susul_100")
        retR.subR(7).bigupKumak = dR("nl_susul_bigup")

        retR.subR(8).bonKumak = dR("nl_lab_bon") '검사료
        retR.subR(8).chungKumak = dR("nl_lab_chung")
        retR.subR(8).allKumak = dR("nl_lab_100")
        retR.subR(8).bigupKumak = dR("nl_lab_bigup")

        retR.subR(9).bonKumak = dR("nl_xray_bon") '영상진단료
        retR.subR(9).chungKumak = dR("nl_xray_chung")
        retR.subR(9).allKumak = dR("nl_xray_100")
        retR.subR(9).bigupKumak = dR("nl_xray_bigup")

        retR.subR(10).bonKumak = dR("nl_xraychiryo_bon") '방사선치료료
        retR.subR(10).chungKumak = dR("nl_xraychiryo_chung")
        retR.subR(10).allKumak = dR("nl_xraychiryo_100")
        retR.subR(10).bigupKumak = dR("nl_xraychiryo_bigup")

        retR.subR(11).bonKumak = dR("nl_jaeryo_bon") '치료재료대
        retR.subR(11).chungKumak = dR("nl_jaeryo_chung")
        retR.subR(11).allKumak = dR("nl_jaeryo_100")
        retR.subR(11).bigupKumak = dR("nl_jaeryo_bigup")

        retR.subR(12).bonKumak = dR("nl_pt_bon") '처위및수술료
        retR.subR(12).chungKumak = dR("nl_pt_chung")
        retR.subR(12).allKumak = dR("nl_pt_100")
        retR.subR(12).bigupKumak = dR("nl_pt_bigup")

        retR.subR(13).bonKumak = dR("nl_jong_bon") '정신요법료
        retR.subR(13).chungKumak = dR("nl_jong_chung")
        retR.subR(13).allKumak = dR("nl_jong_100")
        retR.subR(13).bigupKumak = dR("nl_jong_bigup")

        retR.subR(14).bonKumak = dR("nl_blood_bon") '혈액제제 및 혈액대체제
        retR.subR(14).chungKumak = dR("nl_blood_chung")
        retR.subR(14).allKumak = dR("nl_blood_100")
        retR.subR(14).bigupKumak = dR("nl_blood_bigup")

        retR.subR(15).bonKumak = dR("nl_ct_bon") 'CT진단료
        retR.subR(15).chungKumak = dR("nl_ct_chung")
        retR.subR(15).allKumak = dR("nl_ct_100")
        retR.subR(15).bigupKumak = dR("nl_ct_bigup")

        retR.subR(16).bonKumak = dR("nl_mri_bon") 'MRI진단료
        retR.subR(16).chungKumak = dR("nl_mri_chung")
        retR.subR(16).allKumak = dR("nl_mri_100")
        retR.subR(16).bigupKumak = dR("nl_mri_bigup")

        retR.subR(17).bonKumak = dR("nl_pet_bon") 'PET진단료
        retR.subR(17).chungKumak = dR("nl_pet_chung")
        retR.subR(17).allKumak = dR("nl_pet_100")
        retR.subR(17).bigupKumak = dR("nl_pet_bigup")

        retR.subR(18).bonKumak = dR("nl_sono_bon") 'SONO진단료
        retR.subR(18).chungKumak = dR("nl_sono_chung")
        retR.subR(18).allKumak = dR("nl_sono_100")
        retR.subR(18).bigupKumak = dR("nl_sono_bigup")

        retR.subR(19).bonKumak = dR("nl_dent_bon") '치과코드료
        retR.subR(19).chungKumak = dR("nl_dent_chung")
        retR.subR(19).allKumak = dR("nl_dent_100")
        retR.subR(19).bigupKumak = dR("nl_dent_bigup")

        retR.subR(20).bonKumak = dR("nl_choice_bon") '선택진료료
        retR.subR(20).chungKumak = dR("nl_choice_chung")
        retR.subR(20).allKumak = dR("nl_choice_100")
        retR.subR(20).bigupKumak = dR("nl_choice_bigup")

        retR.subR(21).bonKumak = dR("nl_select_bon") '선택진료전담간호사
        retR.subR(21).chungKumak = dR("nl_select_chung")
        retR.subR(21).allKumak = dR("nl_select_100")
        retR.subR(21).bigupKumak = dR("nl_select_bigup")

        retR.subR(22).bonKumak = dR("nl_np_bon") '간호간병료
        retR.subR(22).chungKumak = dR("nl_np_chung")
        retR.subR(22).allKumak = dR("nl_np_100")
        retR.subR(22).bigupKumak = dR("nl_np_bigup")

        ' Slots 23 and 24 carry the same label but read different column prefixes, nl_ldrg and
        ' nl_drg.
        retR.subR(23).bonKumak = dR("nl_ldrg_bon") '포괄수가료(DRG)
        retR.subR(23).chungKumak = dR("nl_ldrg_chung")
        retR.subR(23).allKumak = dR("nl_ldrg_100")
        retR.subR(23).bigupKumak = dR("nl_ldrg_bigup")

        retR.subR(24).bonKumak = dR("nl_drg_bon") '포괄수가료(DRG)
        retR.subR(24).chungKumak = dR("nl_drg_chung")
        retR.subR(24).allKumak = dR("nl_drg_100")
        retR.subR(24).bigupKumak = dR("nl_drg_bigup")

        retR.subR(25).bonKumak = dR("nl_etc_bon") '기타금액
        retR.subR(25).chungKumak = dR("nl_etc_chung")
        retR.subR(25).allKumak = dR("nl_etc_100")
        retR.subR(25).bigupKumak = dR("nl_etc_bigup")

        ' Slot 26 is read from its own nl_total columns; it is not summed from slots 1 to 25 here.
        retR.subR(26).bonKumak = dR("nl_total_bon") '합계금액
        retR.subR(26).chungKumak = dR("nl_total_chung")
        retR.subR(26).allKumak = dR("nl_total_100")
        retR.subR(26).bigupKumak = dR("nl_total_bigup")

        ' The two overall amounts are kept outside the subR slots and are read as they are stored.
        retR.ChongKumak = dR("nl_chongkumak")
        retR.sangKumak = dR("nl_sangkumak")

        ' The nl_nhiccodetext column fills nhicSubText, while nl_nhictext fills nhicText.
        retR.nhicText = Trim("" & dR("nl_nhictext"))
        retR.nhicSubText = Trim("" & dR("nl_nhiccodetext"))
        Return retR

    End Function

    ''' <summary>
    ''' Maps the input to "4", "3" or "1". For example, "5" gives "4", "3" gives "3", and an
    ''' unlisted value such as "7" gives "1". UCase makes letter input case-insensitive, although
    ''' every listed case is a digit.
    ''' </summary>
    Private Function nhicGuSeek(Gu As String) As String
        Dim retGu As String
        Select Case UCase(Gu)
            Case "1", "2", "5", "8", "9"
                retGu = "4" '진단서 요청매출
            Case "3"
                retGu = "3" '건강검진
            Case Else
                retGu = "1" '현금영수증
        End Select
        Return retGu
    End Function

End Class
