' Runs the health insurance cost survey query for the selected business, month, hospital type and
' optional chart number. nhicStart checks the form inputs, loads a billing object from the
' accounting DLL by reflection, and calls nhicCalculate while the buttons are disabled and a
' progress message is registered. nhicCalculate drops and rebuilds the two work tables named by
' nhicTable and nhicCodeTable, then runs IbwonStart and wereStart. The helpers turn tab-separated
' text lines into nhicCostRecord and nhicCodeListRecord values. slLineToType picks a two-digit
' group code through the nhicHmSeek functions and sorts the rows by a composite key; subRecordPlus
' adds two sets of amounts.
Imports VB = Microsoft.VisualBasic
Imports pelnodexModCommon
Imports pelnodexCalculateStructure.clsCalculateStructure

Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Enables or disables the start, seek and print buttons and the top panel together. nhicStart
    ''' passes False before the query runs and True in its Finally block, so the controls come back
    ''' even when the query throws.
    ''' </summary>
    Private Sub buttonEnabled(ByVal nEnabled As Boolean)
        cmdStart.Enabled = nEnabled
        cmdSeek.Enabled = nEnabled
        cmdPrint.Enabled = nEnabled
        pnlTopSecond.Enabled = nEnabled
    End Sub

    ''' <summary>
    ''' Returns True only when nhicCalculate reports success. Each validation failure shows a
    ''' message box and returns False before the billing object is created, so no cleanup is needed
    ''' on those paths.
    ''' </summary>
    Private Function nhicStart() As Boolean
        Dim SR As selectRecord
        SR = New selectRecord
        SR.Initialize()

        ' The business code is the first two characters of the combo text. Val returns 0 for a
        ' blank or non-numeric prefix, so "01 ..." gives 1 and passes, while "" gives 0 and is
        ' rejected.
        SR.Saup = VB.Left$(cmbSaup.Text, 2)
        If Val(SR.Saup) < 1 Then
            MsgBox("사업자를 선택하세요.!!", MsgBoxStyle.Information, "샘 플 회 사")
            Return False
        End If
        SR.sym = Format(dtpSym.Value, "yyyyMM")
        ' yoyangKiho is filled from WKSREC at the selected business code, so the business check
        ' above must come first.
        SR.yoyangKiho = WKSREC(SR.Saup).Yoyangno
        SR.yoyangGubun = VB.Left$(cmbHosp.Text, 2)
        ' Only these hospital type codes are accepted. Trim lets a one-digit code pass: Left$ of
        ' "2 ..." gives "2 ", which trims to "2".
        Select Case Trim(SR.yoyangGubun)
            Case "2", "28", "3", "6", "7"
            Case Else
                MsgBox("병원종별구분을 선택하세요.!!", MsgBoxStyle.Information, "샘 플 회 사")
                Return False
        End Select

        SR.Chart = Trim(txtChart.Text)
        ' A numeric chart is zero-padded to eight digits, so "123" becomes "00000123", which
        ' matches the VARCHAR(8) chart columns. Any non-numeric or blank entry becomes the empty
        ' string.
        If IsNumeric(SR.Chart) = True Then SR.Chart = Format(Val(SR.Chart), "00000000") Else SR.Chart = ""

        ' billNhicNew is called before the calculation and billNhicDispose after it. The Finally
        ' block makes sure disposal and the reset to Nothing happen even if nhicCalculate throws.
        SR.clsYongsu = DllReflection("pelnodexAccounting.dll", "clsBill")

        Call SR.clsYongsu.billNhicNew()

        Dim msg As String '진행화면
        msg = "건강보험공단 의료비용 조사 조회 중입니다.."
        ' The same msg string instance is removed from LogoutTimerMessageList in the Finally
        ' block, so the two must stay paired.
        LogoutTimerMessageList.Add(msg)

        Call buttonEnabled(False)

        '연령 및 본인부담율 작성.
        Dim rtn As Boolean
        ' If nhicCalculate throws, rtn stays False, so the display is skipped while the buttons
        ' are still re-enabled. The exception then propagates, and the completion message and
        ' Return are not reached.
        Try
            rtn = nhicCalculate(SR)
        Finally
            Call SR.clsYongsu.billNhicDispose()
            SR.clsYongsu = Nothing

            ' The display runs after the billing object has been disposed and set to Nothing, so
            ' nhicDisplayStart cannot use SR.clsYongsu.
            If rtn = True Then
                nhicDisplayStart()
            End If

            Call buttonEnabled(True)
            LogoutTimerMessageList.Remove(msg)
        End Try

        If rtn = True Then
            MsgBox("건강보험공단 의료비용 조사 조회가 완료되었습니다.!!")
        End If

        Return rtn

    End Function

    ''' <summary>
    ''' Both work tables are dropped, if present, and recreated on every run. Any change to these
    ''' column lists therefore takes effect on the next query, and earlier contents are never kept.
    ''' </summary>
    Private Sub tmpTableCreate()
        '#####################################################
        ' DRG_nlhic_temp1 => 임시 NHIC테이블
        ' DRG_nlhic_code_temp1 => 임시 NHIC 코드테이블
        '#####################################################
        Dim sql As String
        If TableExist(myCon, "", "test", nhicTable, False) Then
            sql = " DROP TABLE " & nhicTable & "  "
            Call My_EXECUTE(myCon, sql, "test")
        End If
        ' nl_auto is the auto-increment primary key. Chart, business, date and sequence columns
        ' carry their own indexes.
        sql = " CREATE TABLE " & nhicTable & "  ( "
        sql = sql & " nl_auto DOUBLE NOT NULL AUTO_INCREMENT, "
        sql = sql & " nl_saup VARCHAR(2) NOT NULL, "
        sql = sql & " nl_weibgu VARCHAR(2) NOT NULL, "
        sql = sql & " nl_chart VARCHAR(8) NOT NULL, "
        sql = sql & " nl_yuhyung VARCHAR(2) NOT NULL, "
        sql = sql & " nl_jinchal VARCHAR(2) NOT NULL, "
        sql = sql & " nl_ymd VARCHAR(10) NOT NULL, "
        sql = sql & " nl_ilyun INTEGER NOT NULL, "
        sql = sql & " nl_jongbl VARCHAR(1) DEFAULT '', "
        sql = sql & " nl_jakyuhyung VARCHAR(2) NOT NULL, "
        sql = sql & " nl_yoyangkiho VARCHAR(8) DEFAULT '', "
        sql = sql & " nl_yoyanggubun VARCHAR(2) DEFAULT '', "
        sql = sql & " nl_suname VARCHAR(12) DEFAULT '', "
        sql = sql & " nl_jumin VARCHAR(48) DEFAULT '', "
        sql = sql & " nl_teymd VARCHAR(10) NOT NULL, "
        sql = sql & " nl_ilsu INTEGER DEFAULT 0, "
        sql = sql & " nl_drg CHAR(6) DEFAULT '', "
        sql = sql & " nl_kwamok CHAR(2) NOT NULL, "
        sql = sql & " nl_fskcode CHAR(6) DEFAULT '', "
        sql = sql & " nl_lskcode CHAR(6) DEFAULT '', "
        sql = sql & " nl_susulcode VARCHAR(8) DEFAULT '', "
        sql = sql & " nl_gonghyu VARCHAR(1) DEFAULT '', "
        sql = sql & " nl_vcode VARCHAR(1) DEFAULT '0', "
        sql = sql & " nl_nhictext TEXT, "
        sql = sql & " nl_nhiccodetext TEXT, "
        sql = sql & " PRIMARY KEY ( nl_auto ), "
        sql = sql & " INDEX nlindex1 ( nl_saup ) , "
        sql = sql & " INDEX nlindex2 ( nl_weibgu ), "
        sql = sql & " INDEX nlindex3 ( nl_chart ), "
        sql = sql & " INDEX nlindex4 ( nl_yuhyung ), "
        sql = sql & " INDEX nlindex5 ( nl_ymd ), "
        sql = sql & " INDEX nlindex6 ( nl_ilyun )) "
        ' ENGINE=Aria with Transactional=0 is MariaDB table syntax and gives a non-transactional
        ' table. The table is rebuilt on each run anyway.
        sql = sql & " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        Call My_EXECUTE(myCon, sql, "test")

        If TableExist(myCon, "", "test", nhicCodeTable, False) Then
            sql = " DROP TABLE " & nhicCodeTable & " "
            Call My_EXECUTE(myCon, sql, "test")
        End If
        ' ncl_nlauto has the same DOUBLE type as nl_auto in the first table and has its own index,
        ' nclindex0.
        sql = " CREATE TABLE " & nhicCodeTable & " ( "
        sql = sql & " ncl_auto DOUBLE NOT NULL AUTO_INCREMENT, "
        sql = sql & " ncl_nlauto DOUBLE NOT NULL, "
        sql = sql & " ncl_saup CHAR(2) NOT NULL, "
        sql = sql & " ncl_weibgu CHAR(2) NOT NULL, "
        sql = sql & " ncl_chart VARCHAR(8) NOT NULL, "
        sql = sql & " ncl_yuhyung CHAR(2) NOT NULL, "
        sql = sql & " ncl_ymd VARCHAR(10) NOT NULL, "
        sql = sql & " ncl_ilyun INTEGER NOT NULL, "
        sql = sql & " ncl_dup INTEGER NOT NULL, "
        sql = sql & " ncl_inkey VARCHAR(100) NOT NULL, "
        sql = sql & " ncl_yscode VARCHAR(8) DEFAULT '', "
        sql = sql & " ncl_ycode VARCHAR(9) DEFAULT '', "
        sql = sql & " ncl_ysmyung VARCHAR(255) DEFAULT '', "
        sql = sql & " ncl_hcode VARCHAR(2) DEFAULT '', "
        sql = sql & " ncl_mcode VARCHAR(2) DEFAULT '', "
        sql = sql & " ncl_ohcode VARCHAR(2) DEFAULT '', "
        sql = sql & " ncl_omcode VARCHAR(2) DEFAULT '', "
        sql = sql & " ncl_hmcode VARCHAR(2) DEFAULT '', "
        sql = sql & " ncl_wecode VARCHAR(2) DEFAULT '', "
        sql = sql & " ncl_gu VARCHAR(1) DEFAULT '', "
        sql = sql & " ncl_yakgu VARCHAR(1) DEFAULT '', "
        sql = sql & " ncl_gasan VARCHAR(1) DEFAULT '', "
        sql = sql & " ncl_ilto DOUBLE DEFAULT 0, "
        sql = sql & " ncl_haesu INTEGER DEFAULT 0, "
        sql = sql & " ncl_htoyak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_chongto INTEGER DEFAULT 0, "
        sql = sql & " ncl_danga DOUBLE DEFAULT 0, "
        sql = sql & " ncl_kumak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_bonkumak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_chungkumak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_allkumak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_selectkumak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_bigupkumak DOUBLE DEFAULT 0, "
        sql = sql & " ncl_hanbang VARCHAR(1) DEFAULT '0', "
        sql = sql & " PRIMARY KEY ( ncl_auto ), "
        sql = sql & " INDEX nclindex0 ( ncl_nlauto ) , "
        sql = sql & " INDEX nclindex1 ( ncl_saup ) , "
        sql = sql & " INDEX nclindex2 ( ncl_weibgu ), "
        sql = sql & " INDEX nclindex3 ( ncl_chart ), "
        sql = sql & " INDEX nclindex4 ( ncl_yuhyung ), "
        sql = sql & " INDEX nclindex5 ( ncl_ymd ), "
        sql = sql & " INDEX nclindex6 ( ncl_ilyun ), "
        sql = sql & " INDEX nclindex7 ( ncl_inkey ), "
        sql = sql & " INDEX nclindex8 ( ncl_dup )) "
        sql = sql & " ENGINE=Aria, Row_Format=Page, Transactional=0 "
        Call My_EXECUTE(myCon, sql, "test")

    End Sub
    ''' <summary>
    ''' Deletes all rows from both work tables and leaves their structure in place.
    ''' </summary>
    Private Sub tmpTableDelete()
        Dim sql As String
        sql = " DELETE FROM " & nhicTable & "  "
        Call My_EXECUTE(myCon, sql, "test")
        sql = " DELETE FROM " & nhicCodeTable & "  "
        Call My_EXECUTE(myCon, sql, "test")
    End Sub

    ''' <summary>
    ''' Returns True if either IbwonStart or wereStart returns True. Both always run, whatever the
    ''' first one returns.
    ''' </summary>
    Private Function nhicCalculate(ByVal selR As selectRecord) As Boolean
        Dim RtnBoolean As Boolean = False

        '#####################################################
        '17. tmp 테이블 생성 및 삭제.
        '#####################################################
        Call tmpTableCreate()
        ' The delete runs right after the tables are recreated, so both start empty before
        ' IbwonStart writes to them.
        Call tmpTableDelete()
        If IbwonStart(selR) = True Then RtnBoolean = True
        If wereStart(selR, False) = True Then RtnBoolean = True

        Return RtnBoolean

    End Function

    ''' <summary>
    ''' Fills nlR in place from one tab-separated line. The line must have at least ten fields
    ''' (UBound of 9 or more), though only fields 0 to 7 are read. A blank or short line returns
    ''' False and leaves nlR untouched.
    ''' </summary>
    Private Function snLineToType(ByRef nlR As nhicCostRecord, ByVal snbLine As String) As Boolean
        If Trim$(snbLine) = "" Then
            Return False
        End If

        Dim spLine() As String = Split(snbLine, vbTab)

        If UBound(spLine) < 9 Then
            Return False
        End If

        '일단 공단상병코드에 포함,비포함은 본인부담에 대한 부분이다.
        nlR.gonghyu = spLine(0) '공단내역
        nlR.kwamok = spLine(1) '과목
        ' This is a string comparison on the trimmed value, so "85" becomes "80", and so does "9",
        ' because "9" sorts after "80". "08" stays as it is, and the stored value keeps any spaces
        ' when it is below "80".
        If Trim(nlR.kwamok) >= "80" Then
            nlR.kwamok = "80"
        End If
        nlR.DRG = spLine(2) 'DRG
        nlR.jongbl = spLine(3) '종별구분
        nlR.Ilsu = 0 '일수
        ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with ties going to even, so
        ' "2.5" gives 2 and "3.5" gives 4. A non-numeric field leaves Ilsu at 0.
        If IsNumeric(spLine(4)) = True Then nlR.Ilsu = Convert.ToInt32(CDec(spLine(4)))

        nlR.fskcode = spLine(5) '1차상병
        nlR.lskcode = spLine(6) '2차상병
        nlR.vCode = spLine(7) 'V코드
        Return True
    End Function

    ''' <summary>
    ''' Adds the two records field by field for each of the twelve amounts listed and returns the
    ''' sum as a new value.
    ''' </summary>
    Private Function subRecordPlus(ByVal subR As snTotalSubRecord, ByVal subR2 As snTotalSubRecord) As snTotalSubRecord
        Dim snSumR As snTotalSubRecord
        With snSumR
            .Kumak1 = subR.Kumak1 + subR2.Kumak1
            .Kumak2 = subR.Kumak2 + subR2.Kumak2
            .allKumak = subR.allKumak + subR2.allKumak
            .bigupKumak = subR.bigupKumak + subR2.bigupKumak
            .selectKumak = subR.selectKumak + subR2.selectKumak
            .chongKumak = subR.chongKumak + subR2.chongKumak
            .bonKumak = subR.bonKumak + subR2.bonKumak
            .chungKumak = subR.chungKumak + subR2.chungKumak
            .tKumak1 = subR.tKumak1 + subR2.tKumak1
            .tKumak2 = subR.tKumak2 + subR2.tKumak2
            .tKumak3 = subR.tKumak3 + subR2.tKumak3
            .tKumak4 = subR.tKumak4 + subR2.tKumak4
        End With
        Return snSumR
    End Function

    ''' <summary>
    ''' slbLine can hold many CRLF-separated lines. Each qualifying line is appended after the
    ''' current upper bound of nclR, so existing entries are kept, and then the whole array is
    ''' sorted. The function returns False only for blank input and returns True even when no line
    ''' qualifies.
    ''' </summary>
    Private Function slLineToType(ByRef nclR() As nhicCodeListRecord, ByVal slbLine As String, ByVal yoyangGubun As String) As Boolean
        Dim slLineR As nhicCodeListRecord
        slLineR = New nhicCodeListRecord

        If Trim$(slbLine) = "" Then
            Return False
        End If

        Dim spLine() As String
        Dim CodeSp() As String

        Dim i As Long
        ' Appending starts after UBound(nclR). jclSort sorts from index 1 upward, so element 0 is
        ' never moved.
        Dim sCnt As Long = UBound(nclR)

        spLine = Split(slbLine, vbCrLf)

        For i = 0 To UBound(spLine)
            CodeSp = Split(spLine(i), vbTab)
            ' Lines with fewer than 30 tab fields are skipped without notice.
            If UBound(CodeSp) >= 29 Then
                slLineR.Initialize()
                slLineR.inKey = ""
                slLineR.ysCode = Trim(CodeSp(1))       '연산표코드
                slLineR.yCode = Trim(CodeSp(2))       '연산코드
                slLineR.ysMyung = Trim(CodeSp(3))     '연산명칭
                slLineR.Yakgu = Trim(CodeSp(4))       '약구.
                slLineR.hCode = Trim(CodeSp(5))       '진료과목별
                slLineR.mCode = Trim(CodeSp(6))       '진료과목별(중분류)
                slLineR.Gasan = Trim(CodeSp(7))       '가산.
                slLineR.Gu = Trim(CodeSp(9))          '구.
                ' Case order matters. Blank or anything sorting below "1" as a string becomes "1".
                ' "8" and "9" drop the whole line. "1", "2", "5", "6" and unknown values become
                ' "4", "3" stays "3", and "A", "B", "D", "E" and "7" become "1".
                Select Case UCase(slLineR.Gu)
                    Case Is < "1"
                        slLineR.Gu = "1"
                    Case "8", "9"
                        Continue For
                    Case "1", "2", "5", "6"
                        slLineR.Gu = "4"
                    Case "3"
                        slLineR.Gu = "3"
                    Case "A", "B", "D", "E"
                        slLineR.Gu = "1"
                    Case "7"
                        slLineR.Gu = "1"
                    Case Else
                        slLineR.Gu = "4"
                End Select
                slLineR.weCode = Trim(CodeSp(10))     '1일5회

                slLineR.Ilto = 0
                ' The numbers come from fixed columns 11 to 16 and 21 to 25; columns 17 to 20 are
                ' not read. Each value stays 0 unless its column is numeric.
                If IsNumeric(CodeSp(11)) = True Then slLineR.Ilto = Convert.ToDouble(CDec(CodeSp(11)))      '1회투약량.
                slLineR.Haesu = 0
                If IsNumeric(CodeSp(12)) = True Then slLineR.Haesu = Convert.ToInt32(CDec(CodeSp(12)))    '입력일수
                slLineR.Chongto = 0
                If IsNumeric(CodeSp(13)) = True Then slLineR.Chongto = Convert.ToInt32(CDec(CodeSp(13)))  '총투약량.
                slLineR.hToyak = 0
                If IsNumeric(CodeSp(14)) = True Then slLineR.hToyak = Convert.ToDouble(CDec(CodeSp(14)))  '1회총투약량
                slLineR.Danga = 0
                If IsNumeric(CodeSp(15)) = True Then slLineR.Danga = Convert.ToDouble(CDec(CodeSp(15)))  '금액
                slLineR.Kumak = 0
                If IsNumeric(CodeSp(16)) = True Then slLineR.Kumak = Convert.ToDouble(CDec(CodeSp(16)))  '산식금액
                slLineR.bonKumak = 0
                If IsNumeric(CodeSp(21)) = True Then slLineR.bonKumak = Convert.ToDouble(CDec(CodeSp(21)))  '본인금액
                slLineR.chungKumak = 0
                If IsNumeric(CodeSp(22)) = True Then slLineR.chungKumak = Convert.ToDouble(CDec(CodeSp(22)))  '청구금액
                slLineR.allKumak = 0
                If IsNumeric(CodeSp(23)) = True Then slLineR.allKumak = Convert.ToDouble(CDec(CodeSp(23)))  '전액환자금액
                slLineR.selectKumak = 0
                If IsNumeric(CodeSp(24)) = True Then slLineR.selectKumak = Convert.ToDouble(CDec(CodeSp(24)))  '선택금액
                slLineR.bigupKumak = 0
                If IsNumeric(CodeSp(25)) = True Then slLineR.bigupKumak = Convert.ToDouble(CDec(CodeSp(25)))  '급여금액.
                slLineR.Hanbang = Trim(CodeSp(26))    '한방여부.
                slLineR.bonIndex = Trim(CodeSp(27))    '본인부담율구분.
                slLineR.ohCode = Trim(CodeSp(28))    '본인부담율 진료과목별
                slLineR.omCode = Trim(CodeSp(29))    '본인부담율 진료과목별(중분류)
                ' Hospital types "6" and "7" use the HH and HY lookups, and every other type uses
                ' YH and YY. Within each pair, Hanbang "1" selects the first. The lookups receive
                ' ohCode and omCode, not hCode and mCode.
                Select Case Trim$(yoyangGubun)
                    Case "6", "7"
                        If Trim$(slLineR.Hanbang) = "1" Then
                            slLineR.hmCode = nhicHmSeekHH(slLineR.ohCode, slLineR.omCode, slLineR.bonIndex, slLineR.Gu, slLineR.Yakgu)
                        Else
                            slLineR.hmCode = nhicHmSeekHY(slLineR.ohCode, slLineR.omCode, slLineR.bonIndex, slLineR.Gu, slLineR.Yakgu)
                        End If
                    Case Else
                        If Trim$(slLineR.Hanbang) = "1" Then
                            slLineR.hmCode = nhicHmSeekYH(slLineR.ohCode, slLineR.omCode, slLineR.bonIndex, slLineR.Gu, slLineR.Yakgu)
                        Else
                            slLineR.hmCode = nhicHmSeekYY(slLineR.ohCode, slLineR.omCode, slLineR.bonIndex, slLineR.Gu, slLineR.Yakgu)
                        End If
                End Select

                ' The key joins the fields with no separators, and the numbers use default string
                ' formatting. For example, hmCode "01", ysCode "A1", yCode "B2", Danga 1500,
                ' weCode "", Gu "4", Ilto 1, Haesu 3 and Hanbang "0" give "01A1B215004130".
                slLineR.inKey = Trim$(slLineR.hmCode) & Trim$(slLineR.ysCode) & Trim$(slLineR.yCode) & slLineR.Danga & Trim$(slLineR.weCode) & Trim$(slLineR.Gu) & slLineR.Ilto & slLineR.Haesu & slLineR.Hanbang

                sCnt = sCnt + 1
                ' The array grows by one element for each accepted line.
                ReDim Preserve nclR(sCnt)
                nclR(sCnt) = slLineR
            End If
        Next

        Call jclSort(nclR)

        Return True
    End Function

    ''' <summary>
    ''' Exchange sort in ascending order of inKey, comparing strings, over indexes 1 to UBound. It
    ''' takes quadratic time, and rows with equal keys end up next to each other in no guaranteed
    ''' order.
    ''' </summary>
    Private Sub jclSort(ByRef nclR() As nhicCodeListRecord)
        Dim tempR As nhicCodeListRecord
        Dim i As Integer, j As Integer
        Dim aCnt As Integer = UBound(nclR)
        For i = 1 To aCnt - 1
            For j = i + 1 To aCnt
                If nclR(i).inKey > nclR(j).inKey Then
                    tempR = nclR(j)
                    nclR(j) = nclR(i)
                    nclR(i) = tempR
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Maps a row to a two-digit group code. bonIndex "1", "2" and "3" give "21", "22" and "23",
    ''' whatever the other arguments are. Otherwise Gu "A" or "B" gives "20". Otherwise the code
    ''' comes from hCode, sometimes refined by the first character of mCode or by Yakgu. For
    ''' example, hCode "10" with mCode "21" gives "10", and with mCode "31" gives "09".
    ''' </summary>
    Private Function nhicHmSeekYY(ByVal hCode As String, ByVal mCode As String, ByVal bonIndex As String, ByVal Gu As String, ByVal Yakgu As String) As String
        '1. 구분일경우 1=>21
        '2. 구분이 2일경우 2=>22
        '3. 다인실차액.
        '4. 구분이 1. 종합병원.
        '5. 내과계
        '6. 소아과계
        '7. 상급내
        '9. 외과계
        '11. 상급외
        '13. 마취과
        '13. 진단방사선과
        '14. 치료방사선과
        '15. 병리과
        '16. 핵의학과
        '17. 성형외과
        '18. 정형외과
        '19. 신경외과
        '20. 정신과

        '구분/진료
        '1. 구분 : 1110=>종합(상)
        '          1120=>종합(병)
        '          1130=>종합(의)
        '          1210=>요양(상)
        '          1220=>요양(병)
        '          1230=>요양(의)
        '          1310=>한방(상) : 현재는 없음.
        '          1320=>한방(병)
        '          1330=>한방(의)
        '          1410=>치과(상)
        '          1420=>치과(의)
        '
        '2. 진료 : 01=>내과계
        '          02=>치과
        '          03=>비경구
        '          04=>마취과 A0=>마취통증의학과
        '          05=>영상진단방사선과 A1=>영상의학과
        '                               db  =>진단방사선과.
        '          06=>방사선치료과
        '          07=>병리과
        '          08=>산부인과
        '          09=>성형외과
        '          10=>정형외과
        '          11=>신경외과
        '          12=>정신과(?)

        Dim hmCode As String
        Select Case Trim(bonIndex)
            Case "1" '21
                Return "21"
            Case "2" '22
                Return "22"
            Case "3" '23
                Return "23"
            Case Else '2
                ' Gu is upper-cased but not trimmed, so " A" does not match "A" and falls through
                ' to the hCode mapping.
                Select Case UCase(Gu)
                    Case "A", "B"
                        Return "20"
                    Case Else
                        ' Any hCode not listed here, such as "13" or "14", falls to Case Else and
                        ' gives "24".
                        Select Case Trim$(hCode)
                            Case "01" : hmCode = "01"  '내과계
                            Case "02" : '치과
                                If VB.Left$(mCode, 1) = "9" Then
                                    hmCode = "03"
                                Else
                                    hmCode = "02"  '치과
                                End If
                            Case "03" : hmCode = "04"  '비경구
                            Case "04" : hmCode = "05"  '마취과
                            Case "05" : hmCode = "06"  '영상진단방사선과
                            Case "06" : hmCode = "12"  '방사선치료과
                            Case "07" : hmCode = "13"  '병리과
                            ' Yakgu "8" is checked before mCode and always gives "11". Otherwise
                            ' mCode starting with "3" gives "14" and anything else gives "07".
                            Case "08" '산부인과
                                Select Case Trim(Yakgu)
                                    Case "8"    '산부인과(X)
                                        hmCode = "11"
                                    Case Else
                                        If VB.Left$(mCode, 1) = "3" Then
                                            hmCode = "14"  '산부인과(필수)
                                        Else
                                            hmCode = "07"  '내과계.
                                        End If
                                End Select
                            Case "09" '성형외과
                                If VB.Left$(mCode, 1) = "3" Then
                                    hmCode = "18" '성형외과(필수)
                                Else
                                    hmCode = "08" '외과계.
                                End If
                            Case "10" '정형외과
                                If VB.Left$(mCode, 1) = "2" Then
                                    hmCode = "10"  '정형외과(필수)
                                Else
                                    hmCode = "09"  '외과계.
                                End If
                            Case "11" : hmCode = "15"   '신경외과
                            Case "12" : '정신과
                                If VB.Left$(mCode, 1) = "2" Then
                                    hmCode = "17"  '정신과(필수)
                                Else
                                    hmCode = "16"  '외과
                                End If
                            Case "15" '안,이비과
                                If VB.Left$(mCode, 1) = "6" Then
                                    hmCode = "19"  '안이비(필수)
                                Else
                                    hmCode = "24"  '외과계
                                End If
                            Case Else
                                hmCode = "24"  '외과계
                        End Select
                        Return hmCode
                End Select
        End Select

    End Function

End Class
