' Stand-in for the hospital program's billing module pelnodexAccounting.dll, which frmNhicList and
' frmNhicCostSurvey load by file name (selectRecord.clsYongsu) and call late-bound:
'   billNhicNew() before a run, billNhicDispose() after it (they open and drop the run's caches);
'   billNhicCalculate(Saup, Weibgu, Chart, Yuhyung, Symd, Eymd, Jinchal, Hanbang, Drgcode,
'                     ByRef snLine, ByRef stLine, ByRef slLine) As Boolean
'     the claim calculation of one visit (outpatient: Symd = Eymd = the visit day; inpatient: the
'     admission to the discharge day) from its order rows, returned as the three texts that the
'     screens' parsers read (snLineToType, stLineToType, slLineToType). False when the visit has
'     no order rows (the texts come back ""). Jinchal, when given, limits an outpatient visit to
'     that doctor's orders; a stay takes every order between its two days.
' Rows: the monthly tables jr<yyyymm>, jy<yyyymm>, js<yyyymm> of the visit database
' (WSREC.JinryoDir or, for Hanbang, WSREC.MisDir, followed by the business number), orders with
' jy_dc <> '1'; code records ys/jk (hys/hjk for Hanbang) of the main database WSREC.DBDir.
' Amounts: unit price jy_danga (or, when 0, the jk price in effect on the day) × jy_ilto (the
' quantity of one dose) × jy_haesu (doses a day; 1 where the table has no such column) ×
' jy_chongto (days), rounded half up to the won.
' By jy_gu: 8 and 9 are not charged; 1, 2, 5 and 6 are non-covered (bigup); 3 is paid in full by
' the patient (100/100); anything else is covered and split into the patient's share (20% of an
' inpatient stay, 30% of an outpatient visit, won fractions dropped) and the insurer's share.
'
' snLine (one line, tab-separated, 10 fields): gonghyu ("1" when an order is flagged as a
'   holiday one, 2nd character of jy_etc4, else "0"), kwamok (jr_kwamok), DRG (Drgcode), jongbl
'   (""), ilsu (days with orders), first and second diagnosis (js_skcode by date and js_dup),
'   vcode ("0"), total amount, amount over the patient cap (0: no cap is known here).
' stLine (31 lines joined by CRLF): line 0 is the visit header (19 tab fields: the keys, kwamok,
'   jongbl, ilsu, gonghyu, DRG, diagnoses, vcode and the four totals); lines 1-30 hold the four
'   amounts patient share, insurer share, 100/100, non-covered, then the line's name, for the
'   categories in LineNames (line 30 = total).
' slLine (a line per order, CRLF, 30 tab fields): 0 date, 1 code, 2 claim code (jk_ycode), 3 name,
'   4 yakgu, 5 hcode, 6 mcode, 7 night/holiday flag (jy_simya), 8 category line, 9 jy_gu,
'   10 jy_wecode, 11 ilto, 12 haesu, 13 chongto, 14 one dose (ilto), 15 unit price,
'   16 amount, 17 jinchal, 18 jy_dd, 19 jy_dup, 20 patient share rate (%), 21 patient share,
'   22 insurer share, 23 100/100, 24 selected-benefit amount (0), 25 non-covered, 26 Hanbang
'   "1"/"0", 27 share index (""), 28-29 the code record's hcode and mcode (ys_hmcode).
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon

Public Class clsBill

    Friend Shared ReadOnly LineNames As String() = {"", "진찰료", "입원료", "식대", "투약료(행위)", "투약료(약품)",
        "주사료(행위)", "주사료(약품)", "마취료", "처치및수술료", "검사료", "영상진단료", "방사선치료료", "치료재료대",
        "재활및물리치료료", "정신요법료", "전혈및혈액성분제제료", "CT", "MRI", "PET", "초음파", "치과", "기타", "",
        "", "", "", "", "", "", "합계"}

    Private priceCache As Dictionary(Of String, DataRow)
    Private codeCache As Dictionary(Of String, DataRow)

    Public Function billNhicNew() As Boolean
        priceCache = New Dictionary(Of String, DataRow)
        codeCache = New Dictionary(Of String, DataRow)
        Return True
    End Function

    Public Function billNhicDispose() As Boolean
        priceCache = Nothing
        codeCache = Nothing
        Return True
    End Function

    Public Function billNhicCalculate(Saup As String, Weibgu As String, Chart As String, Yuhyung As String, Symd As String,
                                      Eymd As String, Jinchal As String, Hanbang As Boolean, Drgcode As String,
                                      ByRef snLine As String, ByRef stLine As String, ByRef slLine As String) As Boolean
        snLine = "" : stLine = "" : slLine = ""
        If priceCache Is Nothing Then billNhicNew()
        Dim visitDb = If(Hanbang, WSREC.MisDir, WSREC.JinryoDir) & Saup
        Dim jyRows As New List(Of DataRow), jrRows As New List(Of DataRow), jsRows As New List(Of DataRow)

        Dim ym = Left(Symd, 6)
        Do While ym <= Left(Eymd, 6)
            Dim keys = New MySqlParameter() {New MySqlParameter("@saup", Saup), New MySqlParameter("@weibgu", Weibgu),
                New MySqlParameter("@chart", Chart), New MySqlParameter("@yuhyung", Yuhyung), New MySqlParameter("@symd", Symd),
                New MySqlParameter("@eymd", Eymd), New MySqlParameter("@jinchal", Jinchal)}
            If TableThere(visitDb, "jy" & ym) Then
                jyRows.AddRange(Query("SELECT * FROM `" & visitDb & "`.jy" & ym & " WHERE jy_saup = @saup AND jy_weibgu = @weibgu " &
                    "AND jy_chart = @chart AND jy_yuhyung = @yuhyung AND jy_ymd >= @symd AND jy_ymd <= @eymd AND jy_dc <> '1' " &
                    If(Trim(Jinchal) <> "" AndAlso Trim(Weibgu) <> "1", "AND jy_jinchal = @jinchal ", "") & "ORDER BY jy_ymd, jy_dd, jy_dup", keys).Select())
            End If
            If TableThere(visitDb, "jr" & ym) Then
                jrRows.AddRange(Query("SELECT * FROM `" & visitDb & "`.jr" & ym & " WHERE jr_saup = @saup AND jr_weibgu = @weibgu " &
                    "AND jr_chart = @chart AND jr_yuhyung = @yuhyung AND jr_ymd >= @symd AND jr_ymd <= @eymd AND jr_dc <> '1' " &
                    "ORDER BY jr_ymd", CloneAll(keys)).Select())
            End If
            If TableThere(visitDb, "js" & ym) Then
                jsRows.AddRange(Query("SELECT js_skcode FROM `" & visitDb & "`.js" & ym & " WHERE js_saup = @saup AND js_weibgu = @weibgu " &
                    "AND js_chart = @chart AND js_yuhyung = @yuhyung AND js_ymd >= @symd AND js_ymd <= @eymd " &
                    "ORDER BY js_ymd, js_dup", CloneAll(keys)).Select())
            End If
            ym = DateSerial(CInt(Left(ym, 4)), CInt(Mid(ym, 5, 2)) + 1, 1).ToString("yyyyMM")
        Loop
        If jyRows.Count = 0 Then Return False

        Dim rate As Double = If(Trim(Weibgu) = "1", 0.2, 0.3)
        Dim cat(30, 3) As Double
        Dim codeLines As New List(Of String)
        Dim days As New HashSet(Of String)
        Dim gonghyu = "0"

        For Each r In jyRows
            Dim code = Trim(r("jy_yscode") & "")
            Dim ymd = Trim(r("jy_ymd") & "")
            Dim ysRow = CodeRecord(code, Hanbang)
            Dim price = PriceRow(code, ymd, Hanbang)
            Dim ysHm = If(ysRow Is Nothing, "", Trim(ysRow("ys_hmcode") & ""))
            Dim yakgu = If(ysRow Is Nothing, "", Trim(ysRow("ys_yakgu") & ""))
            Dim hCode = Col(r, "jy_hcode"), mCode = Col(r, "jy_mcode")
            If hCode = "" Then hCode = Left(ysHm, 2)
            If mCode = "" Then mCode = Mid(ysHm, 3, 2)
            Dim name = Col(r, "jy_myung")
            If name = "" AndAlso price IsNot Nothing Then name = Trim(price("jk_kormyung") & "")
            Dim yCode = If(price Is Nothing, "", Trim(price("jk_ycode") & ""))

            Dim danga = Val(r("jy_danga") & "")
            If danga = 0 AndAlso price IsNot Nothing Then danga = Val(price("jk_ildanga") & "")
            Dim ilto = Val(r("jy_ilto") & "")
            Dim haesu As Double = If(r.Table.Columns.Contains("jy_haesu"), Val(r("jy_haesu") & ""), 1)
            Dim chongto = Val(r("jy_chongto") & "")
            Dim kumak = Math.Round(danga * ilto * haesu * chongto, 0, MidpointRounding.AwayFromZero)

            Dim gu = Col(r, "jy_gu")
            Dim bon As Double = 0, chung As Double = 0, full As Double = 0, bigup As Double = 0
            Dim charged = True
            Select Case UCase(gu)
                Case "8", "9" : charged = False
                Case "1", "2", "5", "6" : bigup = kumak
                Case "3" : full = kumak
                Case Else
                    bon = Math.Floor(kumak * rate)
                    chung = kumak - bon
            End Select
            Dim line = CategoryLine(hCode, mCode, yakgu)
            If charged Then
                days.Add(ymd)
                If Mid(Col(r, "jy_etc4"), 2, 1) = "1" Then gonghyu = "1"
                For Each l In {line, 30}
                    cat(l, 0) += bon : cat(l, 1) += chung : cat(l, 2) += full : cat(l, 3) += bigup
                Next
            End If
            codeLines.Add(String.Join(vbTab, ymd, code, yCode, name, yakgu, hCode, mCode, Col(r, "jy_simya"), CStr(line), gu,
                Col(r, "jy_wecode"), CStr(ilto), CStr(haesu), CStr(chongto), CStr(ilto), CStr(danga),
                CStr(kumak), Col(r, "jy_jinchal"), Col(r, "jy_dd"), Col(r, "jy_dup"), CStr(rate * 100), CStr(bon), CStr(chung),
                CStr(full), "0", CStr(bigup), If(Hanbang, "1", "0"), "", Left(ysHm, 2), Mid(ysHm, 3, 2)))
        Next

        Dim sk = jsRows.Select(Function(x) Trim(x("js_skcode") & "")).Where(Function(x) x <> "").Distinct().ToList()
        Dim fSk = If(sk.Count > 0, sk(0), ""), lSk = If(sk.Count > 1, sk(1), "")
        Dim kwamok = If(jrRows.Count > 0, Col(jrRows(0), "jr_kwamok"), "")
        Dim total = cat(30, 0) + cat(30, 1) + cat(30, 2) + cat(30, 3)

        snLine = String.Join(vbTab, gonghyu, kwamok, Drgcode, "", CStr(days.Count), fSk, lSk, "0", CStr(total), "0")
        Dim st As New List(Of String) From {
            String.Join(vbTab, Saup, Weibgu, Chart, Yuhyung, Jinchal, Symd, Eymd, kwamok, "", CStr(days.Count), gonghyu, Drgcode,
                        fSk, lSk, "0", CStr(cat(30, 0)), CStr(cat(30, 1)), CStr(cat(30, 2)), CStr(cat(30, 3)))}
        For l = 1 To 30
            st.Add(String.Join(vbTab, CStr(cat(l, 0)), CStr(cat(l, 1)), CStr(cat(l, 2)), CStr(cat(l, 3)), LineNames(l)))
        Next
        stLine = String.Join(vbCrLf, st)
        slLine = String.Join(vbCrLf, codeLines)
        Return True
    End Function

    ''' <summary>The category line (1-22, see LineNames) of an order from its hcode, mcode and yakgu.</summary>
    Friend Shared Function CategoryLine(hCode As String, mCode As String, yakgu As String) As Integer
        Dim drug = (yakgu = "3" OrElse yakgu = "4")
        If yakgu = "8" Then Return 13
        Select Case hCode
            Case "01" : Return 1
            Case "02" : Return If(Left(mCode, 1) = "9", 3, 2)
            Case "03" : Return If(drug, 5, 4)
            Case "04" : Return If(drug, 7, 6)
            Case "05" : Return 8
            Case "06" : Return 14
            Case "07" : Return 15
            Case "08" : Return 9
            Case "09" : Return 10
            Case "10" : Return If(Left(mCode, 1) = "2", 12, 11)
            Case "11" : Return 16
            Case "12"
                Select Case Left(mCode, 1)
                    Case "1" : Return 17
                    Case "2" : Return 18
                    Case "3" : Return 19
                    Case Else : Return 20
                End Select
            Case "13" : Return 21
            Case Else : Return 22
        End Select
    End Function

    ''' <summary>The code record (ys/hys) of a code, read once per run.</summary>
    Private Function CodeRecord(code As String, hanbang As Boolean) As DataRow
        Dim key = If(hanbang, "H", "Y") & code
        If Not codeCache.ContainsKey(key) Then
            Dim dt = Query("SELECT ys_hmcode, ys_yakgu FROM `" & WSREC.DBDir & "`." & If(hanbang, "hys", "ys") &
                           " WHERE ys_code = @code LIMIT 1", {New MySqlParameter("@code", code)})
            codeCache(key) = If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
        End If
        Return codeCache(key)
    End Function

    ''' <summary>The price row (jk/hjk) of a code in effect on a day, read once per code and day.</summary>
    Private Function PriceRow(code As String, ymd As String, hanbang As Boolean) As DataRow
        Dim key = If(hanbang, "H", "Y") & code & "|" & ymd
        If Not priceCache.ContainsKey(key) Then
            Dim dt = Query("SELECT jk_ycode, jk_kormyung, jk_ildanga FROM `" & WSREC.DBDir & "`." & If(hanbang, "hjk", "jk") &
                           " WHERE jk_code = @code AND jk_ymd <= @ymd ORDER BY jk_ymd DESC LIMIT 1",
                           {New MySqlParameter("@code", code), New MySqlParameter("@ymd", ymd)})
            priceCache(key) = If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
        End If
        Return priceCache(key)
    End Function

    Private Shared Function TableThere(db As String, table As String) As Boolean
        Return Query("SELECT 1 FROM information_schema.tables WHERE table_schema = @db AND table_name = @t",
                     {New MySqlParameter("@db", db), New MySqlParameter("@t", table)}).Rows.Count > 0
    End Function

    Private Shared Function CloneAll(ps As MySqlParameter()) As MySqlParameter()
        Return ps.Select(Function(p) New MySqlParameter(p.ParameterName, p.Value)).ToArray()
    End Function

    Private Shared Function Col(row As DataRow, name As String) As String
        If Not row.Table.Columns.Contains(name) Then Return ""
        Return Trim(row(name) & "")
    End Function

    Private Shared Function Query(sql As String, ps As MySqlParameter()) As DataTable
        Dim dt As New DataTable
        Using cmd As New MySqlCommand(sql, myCon)
            cmd.Parameters.AddRange(ps)
            Using da As New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

End Class
