' Builds and queries the monthly non-covered item list in nhicbiguplist, kept per month and
' institution number, and maps internal codes and values to the report's codes and names.
' nblTableInsert is the write path. It calls nblAutoSeek to find a row with the same ten-field
' key; a match gets its quantity and amount increased, and otherwise seqNumberSeek picks the
' visit's sequence number before a new row goes in. Codes that cannot be matched are recorded once
' per Y/H flag and code in a table in the test schema, through errorCodeExist, errorTableInsert
' and errorTableDelete. Every query uses the shared myCon and WSREC.DBDir, and quoted values pass
' through SqlText.
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexCalculateStructure
Imports MySql.Data.MySqlClient

Module modNhicBgiupUpload
    ''' <summary>
    ''' Creates the fee, code-history and drug tables, the matching tables and the list tables
    ''' through TableCreate with the shared connection.
    ''' </summary>
    Public Sub baseTableCreate()
        '   수가약가
        TableCreate(myCon, "", WSREC.DBDir, "ys")         '   일반
        TableCreate(myCon, "", WSREC.DBDir, "jk")         '   일반
        TableCreate(myCon, "", WSREC.DBDir, "yj")         '   일반
        ' The "h"-prefixed counterparts are created only when WSREC.HanbangYn is True, so later
        ' calls with tHanbang set rely on this flag having been on.
        If WSREC.HanbangYn = True Then
            TableCreate(myCon, "", WSREC.DBDir, "hys")    '   한방
            TableCreate(myCon, "", WSREC.DBDir, "hjk")    '   한방
            TableCreate(myCon, "", WSREC.DBDir, "hyj")    '   한방
        End If

        '   빅업 관련
        TableCreate(myCon, "", WSREC.DBDir, "bigupbase")
        TableCreate(myCon, "", WSREC.DBDir, "bigupmatchcode")
        TableCreate(myCon, "", WSREC.DBDir, "bigupmatchkeyword")
        TableCreate(myCon, "", WSREC.DBDir, "bigupmatchkeywordsub")

        '   보험급여리스트 관련
        TableCreate(myCon, "", WSREC.DBDir, "nhicbiguplist")
        TableCreate(myCon, "", WSREC.DBDir, "nhicexsk")
        TableCreate(myCon, "", WSREC.DBDir, "nhicbiguplog")
    End Sub

    ''' <summary>
    ''' Clears the combo, then adds each distinct doctor_saup in ascending order, shown with the
    ''' suffix " 사업자" and keyed by the bare value. Returns False and leaves the combo empty when the
    ''' doctor table has no rows.
    ''' </summary>
    Public Function saupComboSet(cmbSaup As DevComponents.DotNetBar.Controls.ComboBoxEx) As Boolean
        cmbSaup.Items.Clear()

        Dim nRtn As Boolean = True
        Dim SqlErr As Boolean, sql As String, myList As DataTable, ErrMsg As String
        Dim lSaup As String

        sql = " SELECT DISTINCT doctor_saup FROM doctor
                ORDER BY doctor_saup ASC "

        myList = My_SELECT(myCon, sql, WSREC.DBDir)
        If myList.Rows.Count < 1 Then
            myList.Dispose()
            myList = Nothing
            Return False
        End If

        For Each MyRow As DataRow In myList.Rows
            lSaup = Trim(MyRow("doctor_saup") & "")

            Call csCombo.ItemsAdd(cmbSaup, lSaup & " 사업자", lSaup)
        Next

        myList.Dispose()
        myList = Nothing

        ' Items(0) is the lowest business number, so that one starts out selected; the row check
        ' above guarantees at least one item exists.
        cmbSaup.Text = cmbSaup.Items(0).ToString

        Return True
    End Function

    ''' <summary>
    ''' Returns the lowest-sorted business number among doctors active on Ymd. Active means the
    ''' start date is on or before Ymd and the stop date is empty or on or after it. Dates compare
    ''' as text, so they must share one fixed-width form. Returns an empty string when no doctor
    ''' qualifies.
    ''' </summary>
    Public Function saupSeek(Ymd As String, Optional tHanbang As Boolean = False) As String
        Dim sql As String, myList As DataTable
        Dim lSaup As String

        ' tHanbang picks the side by subject code: 80 and above for the hanbang side, below 80
        ' otherwise.
        sql = " SELECT DISTINCT doctor_saup FROM doctor
      WHERE doctor_kwamok " & If(tHanbang = True, ">= 80", "< 80") & "
      AND doctor_ymd <= '" & SqlText(Ymd) & "'
      AND ( doctor_jungji = '' or ( doctor_jungji <> '' AND doctor_jungji >= '" & SqlText(Ymd) & "' )) 
      ORDER BY doctor_saup ASC "

        myList = My_SELECT(myCon, sql, WSREC.DBDir)
        If myList.Rows.Count < 1 Then
            lSaup = ""
        Else
            lSaup = Trim(myList.Rows(0)("doctor_saup") & "")
        End If
        myList.Dispose()
        myList = Nothing

        Return lSaup
    End Function

    ''' <summary>
    ''' True when at least one list row exists for the month and institution, for example to decide
    ''' whether a month is already loaded.
    ''' </summary>
    Public Function nhicBigupListExist(Ym As String, yoyangKiho As String) As Boolean
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim Auto As Double

        sql = " SELECT * FROM nhicbiguplist
                WHERE nbl_ym = '" & SqlText(Ym) & "'
                AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "' "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            nhicBigupListExist = False
        Else
            nhicBigupListExist = True
        End If

        myView.Dispose()
    End Function

    ''' <summary>
    ''' Removes every list row for the month and institution so the month can be rebuilt. The result
    ''' is True whatever the statement did.
    ''' </summary>
    Public Function nhicBigupListDelete(Ym As String, yoyangKiho As String) As Boolean
        Dim SqlErr As Boolean, sql As String

        sql = " DELETE FROM nhicbiguplist 
                WHERE nbl_ym = '" & SqlText(Ym) & "' 
                AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "' "
        Call My_EXECUTE(myCon, sql, WSREC.DBDir)

        Return True
    End Function

    ''' <summary>
    ''' True when the month and institution already hold a row for this Y/H flag and internal code,
    ''' whatever the patient or price.
    ''' </summary>
    Public Function nblCodeExist(Ym As String, yoyangKiho As String, YH As String, ysCode As String) As Boolean
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim Auto As Double

        sql = " SELECT * FROM nhicbiguplist
                WHERE nbl_ym = '" & SqlText(Ym) & "'
                AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "'
                AND nbl_yh = '" & SqlText(YH) & "'
                AND nbl_yscode = '" & SqlText(ysCode) & "' "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            nblCodeExist = False
        Else
            nblCodeExist = True
        End If

        myView.Dispose()
    End Function

    ''' <summary>
    ''' Example: rows (Y,A), (Y,A), (H,A) and (Y,B) form three groups, so 3 is returned; an empty
    ''' month gives 0.
    ''' </summary>
    Public Function nblCodeCount(Ym As String, yoyangKiho As String) As Integer
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim Auto As Integer

        ' Rows are grouped per Y/H flag and internal code, and the number of groups is read.
        sql = " SELECT COUNT(*) AS codecount FROM ( SELECT nbl_yh, nbl_yscode FROM nhicbiguplist
                WHERE nbl_ym = '" & SqlText(Ym) & "'
                AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "'
                GROUP BY nbl_yh, nbl_yscode ) AS codegroups "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            nblCodeCount = 0
        Else
            nblCodeCount = myView.Rows(0)("codecount")
        End If

        myView.Dispose()
        myView = Nothing
    End Function

    ''' <summary>
    ''' Returns nbl_auto of the row matching all ten key fields, or 0 when none matches.
    ''' nblTableInsert reads 0 as "insert new".
    ''' </summary>
    Public Function nblAutoSeek(Ym As String, yoyangKiho As String, Chart As String, Inymd As String, Weibgu As String, Yuhyung As String, YH As String, Code As String, Danga As Double, ysCode As String) As Double
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim Auto As Double

        sql = " SELECT nbl_auto FROM nhicbiguplist "
        sql += vbLf & " WHERE nbl_ym = '" & SqlText(Ym) & "' "
        sql += vbLf & " AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "' "
        sql += vbLf & " AND nbl_chart = '" & SqlText(Chart) & "' "
        sql += vbLf & " AND nbl_inymd = '" & SqlText(Inymd) & "' "
        sql += vbLf & " AND nbl_weibgu = '" & SqlText(Weibgu) & "' "
        sql += vbLf & " AND nbl_yuhyung = '" & SqlText(Yuhyung) & "' "
        sql += vbLf & " AND nbl_yh = '" & SqlText(YH) & "' "
        sql += vbLf & " AND nbl_yscode = '" & SqlText(ysCode) & "' "
        sql += vbLf & " AND nbl_code = '" & SqlText(Code) & "' "
        ' The price is written as an unquoted number and compared for equality, so the same code
        ' at another price never matches.
        sql += vbLf & " AND nbl_danga = " & Danga & " "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            nblAutoSeek = 0
        Else
            nblAutoSeek = myView.Rows(0)("nbl_auto")
        End If

        myView.Dispose()
        myView = Nothing
    End Function

    ''' <summary>
    ''' Returns the next free sequence number for the month and institution. Example: existing
    ''' numbers 1 to 7 give 8, and a month with no rows gives 1.
    ''' </summary>
    Public Function maxSeqNumberSeek(Ym As String, yoyangKiho As String) As Long
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim seqNumber As Long

        sql = " SELECT IFNULL(MAX(nbl_seqnumber), 0) AS maxseq FROM nhicbiguplist "
        sql += vbLf & " WHERE nbl_ym = '" & SqlText(Ym) & "' "
        sql += vbLf & " AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "' "
        ' With GROUP BY, an empty month returns no row at all rather than one NULL row, so the
        ' start value 1 comes from the row-count branch below.
        sql += vbLf & " GROUP BY nbl_ym, nbl_yoyangkiho "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            seqNumber = 1
        Else
            seqNumber = myView.Rows(0)("maxseq") + 1
        End If

        myView.Dispose()
        myView = Nothing

        Return seqNumber
    End Function

    ''' <summary>
    ''' Gives every item of one visit (chart, in-date, weibgu, yuhyung) the same sequence number.
    ''' Example: visits already numbered up to 5 and a new visit arrive; maxSeqNumberSeek returns 6,
    ''' and later items of that visit find 6 here.
    ''' </summary>
    Public Function seqNumberSeek(Ym As String, yoyangKiho As String, Chart As String, Inymd As String, Weibgu As String, Yuhyung As String) As Long
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim seqNumber As Long

        sql = " SELECT nbl_seqnumber FROM nhicbiguplist "
        sql += vbLf & " WHERE nbl_ym = '" & SqlText(Ym) & "' "
        sql += vbLf & " AND nbl_yoyangkiho = '" & SqlText(yoyangKiho) & "' "
        sql += vbLf & " AND nbl_chart = '" & SqlText(Chart) & "' "
        sql += vbLf & " AND nbl_inymd = '" & SqlText(Inymd) & "' "
        sql += vbLf & " AND nbl_weibgu = '" & SqlText(Weibgu) & "' "
        sql += vbLf & " AND nbl_yuhyung = '" & SqlText(Yuhyung) & "' "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            ' A visit not yet in the list takes the next free number, so numbers follow the order
            ' in which visits are first inserted.
            seqNumber = maxSeqNumberSeek(Ym, yoyangKiho)
        Else
            seqNumber = myView.Rows(0)("nbl_seqnumber")
        End If

        myView.Dispose()
        myView = Nothing

        Return seqNumber
    End Function

    ''' <summary>
    ''' Adds one item to the list, merging it into an existing row with the same key. Because the
    ''' sequence number is looked up only for new rows, callers may feed items of one visit in any
    ''' order.
    ''' </summary>
    Public Sub nblTableInsert(onblR As modNhicBigupStructure.nhicBigupListRecord)
        Dim SqlErr As Boolean, sql As String
        Dim Auto As Double

        ' The key includes Danga, so a code billed at two prices for one visit ends up as two
        ' rows.
        onblR.Auto = nblAutoSeek(onblR.Ym, onblR.yoyangKiho, onblR.Chart, onblR.Inymd, onblR.Weibgu, onblR.Yuhyung, onblR.YH, onblR.Code, onblR.Danga, onblR.ysCode)
        If onblR.Auto = 0 Then
            ' The sequence number is fetched only when inserting; merged rows keep the number they
            ' already have.
            onblR.seqNumber = seqNumberSeek(onblR.Ym, onblR.yoyangKiho, onblR.Chart, onblR.Inymd, onblR.Weibgu, onblR.Yuhyung)
            sql = " REPLACE INTO nhicbiguplist "
            sql += vbLf & " ( nbl_auto, nbl_ym, nbl_seqnumber, nbl_yoyangkiho, nbl_chart, nbl_inymd, nbl_yuhyung, nbl_weibgu, nbl_suname, nbl_birthday, nbl_nhicyuhyung, nbl_dept, nbl_ibdays, "
            sql += vbLf & " nbl_yh, nbl_subject, nbl_subjectname, nbl_code, nbl_name, nbl_yscode, nbl_ycode, nbl_ysname, nbl_hmcode, nbl_gubun, nbl_gubunname, nbl_danga, nbl_quantity, "
            sql += vbLf & " nbl_kumak, nbl_skcode1, nbl_skname1, nbl_skcode2, nbl_skname2, nbl_opcode, nbl_opname, nbl_etc1, nbl_etc2, nbl_etc3, nbl_etc4, nbl_etc5 ) "
            sql += vbLf & " VALUES ( "
            sql += vbLf & " NULL, '" & SqlText(onblR.Ym) & "', " & onblR.seqNumber & ", '" & SqlText(onblR.yoyangKiho) & "', '" & SqlText(onblR.Chart) & "', '" & SqlText(onblR.Inymd) & "', '" & SqlText(onblR.Yuhyung) & "', '" & SqlText(onblR.Weibgu) & "', '" & SqlText(onblR.Suname) & "', "
            sql += vbLf & " '" & SqlText(onblR.birthDay) & "', '" & SqlText(onblR.nhicYuhyung) & "', '" & SqlText(onblR.Dept) & "', " & onblR.ibDays & ", '" & SqlText(onblR.YH) & "', '" & SqlText(onblR.Subject) & "', '" & SqlText(onblR.subjectName) & "', '" & SqlText(onblR.Code) & "', '" & SqlText(onblR.Name) & "', "
            sql += vbLf & " '" & SqlText(onblR.ysCode) & "', '" & SqlText(onblR.yCode) & "', '" & SqlText(onblR.ysName) & "', '" & SqlText(onblR.hmCode) & "', '" & SqlText(onblR.Gubun) & "', '" & SqlText(onblR.gubunName) & "', " & onblR.Danga & ", " & onblR.Quantity & ", " & onblR.Kumak & ", "
            sql += vbLf & " '" & SqlText(onblR.skCode1) & "', '" & SqlText(onblR.skName1) & "', '" & SqlText(onblR.skCode2) & "', '" & SqlText(onblR.skName2) & "', '" & SqlText(onblR.opCode) & "', '" & SqlText(onblR.opName) & "', '" & SqlText(onblR.Etc1) & "', '" & SqlText(onblR.Etc2) & "', '" & SqlText(onblR.Etc3) & "', "
            sql += vbLf & " '" & SqlText(onblR.Etc4) & "', '" & SqlText(onblR.Etc5) & "' ) "
            Call My_EXECUTE(myCon, sql, WSREC.DBDir)
        Else
            ' Only quantity and amount add up; every other column keeps the first item's values.
            ' Example: a row with quantity 2 and amount 10000 plus an item with 1 and 5000 becomes
            ' 3 and 15000.
            sql = " UPDATE nhicbiguplist SET "
            sql += vbLf & " nbl_quantity = nbl_quantity + " & onblR.Quantity & ", "
            sql += vbLf & " nbl_kumak = nbl_kumak + " & onblR.Kumak & " "
            sql += vbLf & " WHERE nbl_auto = " & onblR.Auto & " "
            Call My_EXECUTE(myCon, sql, WSREC.DBDir)
        End If
    End Sub

    ''' <summary>
    ''' Returns the jk_ycode in force on Ymd, taken from hjk when tHanbang is set. The same column
    ''' names are used for both tables. Example: rows dated 20200101 and 20230101 with Ymd 20220615
    ''' give the 20200101 code. Returns an empty string when no row starts on or before Ymd.
    ''' </summary>
    Public Function yCodeSeek(ysCode As String, Ymd As String, Optional tHanbang As Boolean = False) As String
        Dim Tboz As String = IIf(tHanbang = True, "hjk", "jk")
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim yCode As String

        sql = " SELECT jk_ycode FROM " & Tboz & ""
        sql += " WHERE jk_code = '" & SqlText(ysCode) & "' "
        sql += " AND jk_ymd <= '" & SqlText(Ymd) & "' "
        sql += " ORDER BY jk_ymd DESC "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)

        If myView.Rows.Count < 1 Then
            yCode = ""
        Else
            yCode = Trim(myView.Rows(0)("jk_ycode") & "")
        End If

        myView.Dispose()
        myView = Nothing

        Return yCode
    End Function

    ''' <summary>
    ''' Looks up the unit point value for the business, date and yuhyung, then hands it with the
    ''' other arguments to codeDangaCalculate of the late-bound clsCalculate, whose value is
    ''' returned.
    ''' </summary>
    Public Function codeDangaCalculate(Saup As String, ysCode As String, Ymd As String, Yakgu As String, notJumsu As String, Danga As Double, Yuhyung As String, Gu As String, Optional tHanbang As Boolean = False) As Double
        Dim nRtn As Double, jdanga As Double
        jdanga = clsCalcModule.getJumdanga(Saup, Ymd, Yuhyung, 0, tHanbang)
        Dim myCalc As Object = DllReflection("cspCalculate.dll", "clsCalculate")
        codeDangaCalculate = myCalc.codeDangaCalculate(ysCode, Ymd, Yakgu, notJumsu, Danga, jdanga, Yuhyung, Gu, tHanbang)
    End Function

    ''' <summary>
    ''' Passes straight through to ysReadFromCode of the late-bound clsCalculate class.
    ''' </summary>
    Public Function ysReadFromCode(ysCode As String, Ymd As String, Yuhyung As String, Gu As String) As clsCalculateStructure.wysRecord
        Dim myCalc As Object = DllReflection("cspCalculate.dll", "clsCalculate")
        Return myCalc.ysReadFromCode(ysCode, Ymd, Yuhyung, Gu)
    End Function

    ''' <summary>
    ''' Splits the first nine characters of yCode into slots 1 to 9 and leaves slot 0 empty. Mid
    ''' past the end yields "", so slots 6 to 8 default to "0" while slot 9 may stay empty. Example:
    ''' "AB1234" fills slots 1 to 6 with A, B, 1, 2, 3 and 4, slots 7 and 8 with "0", and slot 9
    ''' with "".
    ''' </summary>
    Public Function sanCodeFromYcode(yCode As String) As String()
        Dim i As Integer
        Dim sanCode(9) As String

        sanCode(0) = ""
        For i = 1 To 9
            sanCode(i) = Mid(yCode, i, 1)
        Next

        If sanCode(6) = "" Then sanCode(6) = "0"
        If sanCode(7) = "" Then sanCode(7) = "0"
        If sanCode(8) = "" Then sanCode(8) = "0"

        Return sanCode
    End Function

    ''' <summary>
    ''' region is passed as a variable so the late-bound HospInfoSeek can write into it; if nothing
    ''' is written, the empty start value is returned.
    ''' </summary>
    Public Function regionSeek(Saup As String, Ymd As String) As String
        Dim myData As Object = DllReflection("cspCalculate.dll", "clsCalculate"), region As String = ""
        Call myData.HospInfoSeek(myCon, "J", Saup, Ymd, region)
        Return region
    End Function

    ''' <summary>
    ''' Returns naiCheck of the late-bound clsCalculate unchanged.
    ''' </summary>
    Public Function naiCalculate(Jumin As String, Ymd As String, Baby As String) As Integer
        Dim nResult As Integer
        Dim newData As Object = DllReflection("cspCalculate.dll", "clsCalculate")

        Return newData.naiCheck(Jumin, Ymd, Baby)
    End Function

    ''' <summary>
    ''' Turns the first six digits of a resident number into yyyymmdd, with the century chosen by
    ''' the seventh character. Example: "050315" with seventh digit "4" gives "20050315". A 1, 2 or
    ''' any unlisted or missing character falls to 19.
    ''' </summary>
    Public Function birthDaySeek(Jumin As String) As String
        Dim birthDay As String

        birthDay = Left(Jumin, 6)
        Select Case Mid(Jumin, 7, 1)
            Case "3", "4"
                birthDay = "20" & birthDay
            Case "5", "6"
                birthDay = "19" & birthDay
            Case "7", "8"
                birthDay = "20" & birthDay
            Case "9", "0"
                birthDay = "18" & birthDay
            Case Else
                birthDay = "19" & birthDay
        End Select

        Return birthDay
    End Function

    ''' <summary>
    ''' Yakgu 1, 3 and 8 get a name; any other value gives an empty string.
    ''' </summary>
    Public Function byakguNameSeek(Yakgu As String) As String
        Select Case Trim(Yakgu)
            Case "1"
                byakguNameSeek = "수가"
            Case "3"
                byakguNameSeek = "약가"
            Case "8"
                byakguNameSeek = "재료대"
            Case Else
                byakguNameSeek = ""
        End Select
    End Function

    ''' <summary>
    ''' Uses the same codes as nhicExGubunNameSeek below, but unknown values give an empty string
    ''' here instead of "미등록".
    ''' </summary>
    Public Function exnhicGubunNameSeek(exGubun As String) As String
        Select Case Trim(exGubun)
            Case "1"
                exnhicGubunNameSeek = "보고항목"
            Case "2"
                exnhicGubunNameSeek = "보고제외"
            Case Else
                exnhicGubunNameSeek = ""
        End Select
    End Function

    ''' <summary>
    ''' Yuhyung "04" maps to "1" and "05" to "2"; anything else, including empty, maps to "3".
    ''' </summary>
    Public Function nhicYuhyungSeek(Yuhyung As String) As String
        Select Case Trim(Yuhyung)
            Case "04"
                nhicYuhyungSeek = "1"
            Case "05"
                nhicYuhyungSeek = "2"
            Case Else
                nhicYuhyungSeek = "3"
        End Select
    End Function

    ''' <summary>
    ''' The match uses the trimmed value, but a listed code is returned as passed in, so surrounding
    ''' spaces survive; every unlisted code becomes "99".
    ''' </summary>
    Public Function nhicDeptSeek(Kwamok As String) As String
        Select Case Trim(Kwamok)
            Case "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "50", "51",
                 "52", "53", "54", "55", "56", "57", "58", "59", "61", "80", "81", "82", "83", "84", "85", "86", "87"
                '   내과 ~ 안과, 이비인후과 ~ 정신의학과, 한방내과 ~ 사상체질과, 치과, 구강악안면외과, 소아치과, 치과보철과, 치과교정과
                '   자동차보험 환자 진료(전화진료, 처방전 포함), 치과보철시 계약중 선불진료, 치료목적의 성형술, 건강검진, 검안비, 안경등 
                '   보조기, 외래 독감진료지원금, 감염병관리수가, 건강생활유지비
                nhicDeptSeek = Kwamok
            Case Else
                nhicDeptSeek = "99"
        End Select
    End Function

    ''' <summary>
    ''' Listed departments get their name from ktMyungSeek under the "16" group prefix; all others
    ''' share the fixed name.
    ''' </summary>
    Public Function nhicDeptNameSeek(Dept As String) As String
        Select Case Trim(Dept)
            Case "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "50", "51",
                 "52", "53", "54", "55", "56", "57", "58", "59", "61", "80", "81", "82", "83", "84", "85", "86", "87"
                '   내과 ~ 안과, 이비인후과 ~ 정신의학과, 한방내과 ~ 사상체질과, 치과, 구강악안면외과, 소아치과, 치과보철과, 치과교정과
                '   자동차보험 환자 진료(전화진료, 처방전 포함), 치과보철시 계약중 선불진료, 치료목적의 성형술, 건강검진, 검안비, 안경등 
                '   보조기, 외래 독감진료지원금, 감염병관리수가, 건강생활유지비
                nhicDeptNameSeek = ktMyungSeek("16" & Dept)
            Case Else
                '   17 : 간호부대상, 사회사업부대상, 기독병원부대상 비급여 "기타(센터)"
                nhicDeptNameSeek = "기타(센터)"
        End Select
    End Function

    ''' <summary>
    ''' Maps a medical-side hCode to the report's item code, sometimes refined by the first
    ''' character of mCode or by Yakgu. Example: hCode "08" with Yakgu "8" gives "11" whatever mCode
    ''' is. With another Yakgu, an mCode starting "3" gives "14" and anything else "07". Unlisted
    ''' hCodes give "99".
    ''' </summary>
    Public Function nhicHmCodeSeek(hCode As String, mCode As String, Yakgu As String) As String
        Select Case Trim(hCode)
            Case "01"
                nhicHmCodeSeek = "01"
            Case "02"
                If Trim(Left(mCode, 1)) = "9" Then
                    nhicHmCodeSeek = "03"
                Else
                    nhicHmCodeSeek = "02"
                End If
            Case "03"
                nhicHmCodeSeek = "04"
            Case "04"
                nhicHmCodeSeek = "05"
            Case "05"
                nhicHmCodeSeek = "13"
            Case "06"
                nhicHmCodeSeek = "12"
            Case "08"
                If Trim(Yakgu) = "8" Then
                    nhicHmCodeSeek = "11"
                ElseIf Trim(Left(mCode, 1)) = "3" Then
                    nhicHmCodeSeek = "14"
                Else
                    nhicHmCodeSeek = "07"
                End If
            Case "09"
                If Trim(Left(mCode, 1)) = "3" Then
                    nhicHmCodeSeek = "18"
                Else
                    nhicHmCodeSeek = "08"
                End If
            Case "10"
                If Trim(Left(mCode, 1)) = "2" Then
                    nhicHmCodeSeek = "10"
                Else
                    nhicHmCodeSeek = "09"
                End If
            Case "11"
                nhicHmCodeSeek = "15"
            Case "12"
                If Trim(Left(mCode, 1)) = "2" Then
                    nhicHmCodeSeek = "17"
                Else
                    nhicHmCodeSeek = "16"
                End If
            Case "15"
                Select Case Trim(mCode)
                    Case "60"
                        nhicHmCodeSeek = "19"
                    Case Else
                        nhicHmCodeSeek = "99"
                End Select
            Case Else
                nhicHmCodeSeek = "99"
        End Select
    End Function

    ''' <summary>
    ''' Hanbang version with its own table. hCode "03" with an mCode starting "4" and hCode "15"
    ''' with mCode "84" both give "21". Codes handled only on the medical side, such as "08", give
    ''' "99" here.
    ''' </summary>
    Public Function nhicHmCodeSeekH(hCode As String, mCode As String, Yakgu As String) As String
        Select Case Trim(hCode)
            Case "01"
                nhicHmCodeSeekH = "01"
            Case "02"
                If Trim(Left(mCode, 1)) = "9" Then
                    nhicHmCodeSeekH = "03"
                Else
                    nhicHmCodeSeekH = "02"
                End If
            Case "03"
                If Trim(Left(mCode, 1)) = "4" Then
                    nhicHmCodeSeekH = "21"
                Else
                    nhicHmCodeSeekH = "04"
                End If
            Case "04"
                If Trim(Yakgu) = "8" Then
                    nhicHmCodeSeekH = "11"
                Else
                    nhicHmCodeSeekH = "07"
                End If
            Case "05"
                nhicHmCodeSeekH = "08"
            Case "06"
                nhicHmCodeSeekH = "20"
            Case "15"
                Select Case Trim(mCode)
                    Case "84"
                        nhicHmCodeSeekH = "21"
                    Case Else
                        nhicHmCodeSeekH = "99"
                End Select
            Case Else
                nhicHmCodeSeekH = "99"
        End Select
    End Function

    ''' <summary>
    ''' Subjects 1 to 3 are disclosure items, 4 to 6 the matching report items and 7 other; any
    ''' other value gives "해당없음".
    ''' </summary>
    Public Function nhicSubjectNameSeek(Subject As String) As String
        Select Case Trim(Subject)
            Case "1"
                nhicSubjectNameSeek = "공개-등재비급여"
            Case "2"
                nhicSubjectNameSeek = "공개-제증명수수료"
            Case "3"
                nhicSubjectNameSeek = "공개-선택비급여"
            Case "4"
                nhicSubjectNameSeek = "보고-등재비급여"
            Case "5"
                nhicSubjectNameSeek = "보고-제증명수수료"
            Case "6"
                nhicSubjectNameSeek = "보고-선택비급여"
            Case "7"
                nhicSubjectNameSeek = "기타"
            Case Else
                nhicSubjectNameSeek = "해당없음"
        End Select
    End Function

    ''' <summary>
    ''' Item kinds 1 to 4; anything else gives "해당없음".
    ''' </summary>
    Public Function nhicGubunNameSeek(Gubun As String) As String
        Select Case Trim(Gubun)
            Case "1"
                nhicGubunNameSeek = "행위"
            Case "2"
                nhicGubunNameSeek = "치료재료"
            Case "3"
                nhicGubunNameSeek = "약제"
            Case "4"
                nhicGubunNameSeek = "제증명수수료"
            Case Else
                nhicGubunNameSeek = "해당없음"
        End Select
    End Function

    Public Function nhicExGubunNameSeek(exGubun As String) As String
        Select Case Trim(exGubun)
            Case "1"
                nhicExGubunNameSeek = "보고항목"
            Case "2"
                nhicExGubunNameSeek = "보고제외"
            Case Else
                nhicExGubunNameSeek = "미등록"
        End Select
    End Function

    ''' <summary>
    ''' True when the named table in the test schema already holds a row for this Y/H flag and
    ''' internal code. The table name is used as given inside backticks.
    ''' </summary>
    Public Function errorCodeExist(errTable As String, YH As String, ysCode As String) As Boolean
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim seqNumber As Long

        sql = " SELECT * FROM test.`" & errTable & "` "
        sql += vbLf & " WHERE bel_yh = '" & SqlText(YH) & "' "
        sql += vbLf & " AND bel_yscode = '" & SqlText(ysCode) & "' "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            errorCodeExist = False
        Else
            errorCodeExist = True
        End If

        myView.Dispose()
    End Function

    ''' <summary>
    ''' Copies the six code fields into a fresh error record. YH comes from tHanbang, not from
    ''' onblR.YH.
    ''' </summary>
    Public Function belRecordSetting(onblR As modNhicBigupStructure.nhicBigupListRecord, Optional tHanbang As Boolean = False) As modNhicBigupStructure.bigupCodeRecord
        Dim obcR As New modNhicBigupStructure.bigupCodeRecord

        obcR.Initialize()

        obcR.YH = IIf(tHanbang = True, "H", "Y")
        obcR.ysCode = onblR.ysCode
        obcR.yCode = onblR.yCode
        obcR.ysName = onblR.ysName
        obcR.Yakgu = onblR.Yakgu
        obcR.hmCode = onblR.hmCode

        belRecordSetting = obcR
    End Function

    ''' <summary>
    ''' Writes a code to the error table only when it is not already there, so each Y/H and code
    ''' pair is kept once. Returns False when it already existed and True after writing.
    ''' </summary>
    Public Function errorTableInsert(obcR As modNhicBigupStructure.bigupCodeRecord, errTable As String) As Boolean
        Dim SqlErr As Boolean, sql As String
        Dim Auto As Double

        If errorCodeExist(errTable, obcR.YH, obcR.ysCode) = True Then
            errorTableInsert = False
        Else
            sql = " REPLACE INTO test.`" & errTable & "` "
            sql += vbLf & " ( bel_yh, bel_yscode, bel_ycode, bel_ysname, bel_yakgu, bel_hmcode ) "
            sql += vbLf & " VALUES ( "
            sql += vbLf & " '" & SqlText(obcR.YH) & "', '" & SqlText(obcR.ysCode) & "', '" & SqlText(obcR.yCode) & "', '" & SqlText(obcR.ysName) & "', '" & SqlText(obcR.Yakgu) & "', '" & SqlText(obcR.hmCode) & "' ) "

            Call My_EXECUTE(myCon, sql, WSREC.DBDir)
            errorTableInsert = True
        End If
    End Function

    ''' <summary>
    ''' Finds the admission of the chart whose ich period covers Ymd on the chosen side, subject
    ''' codes at or above "80" compared as text. When several match, the lowest ch_jabo wins and
    ''' then the latest start. On no match, the outputs are reset to empty dates and highRisk "0"
    ''' and False is returned, so stale values never leak from the caller's variables.
    ''' </summary>
    Public Function ibwonCheck(Chart As String, Ymd As String, ByRef Ibymd As String, ByRef Teymd As String, ByRef Startymd As String, ByRef Endymd As String, ByRef highRisk As String, Optional tHanbang As Boolean = False) As Boolean
        Dim tSql As String, myList As DataTable
        Dim keyValue As Integer

        tSql = " SELECT it_ibymd, it_teymd, it_highrisk, ch_startymd, ch_endymd FROM it "
        tSql += vbLf & " INNER JOIN ich ON ch_chart = it_chart AND ch_ibymd = it_ibymd "
        tSql += vbLf & " WHERE it_chart = '" & SqlText(Chart) & "' "
        tSql += vbLf & " AND ch_startymd <= '" & SqlText(Ymd) & "' "
        tSql += vbLf & " AND ( ch_endymd = '' OR ( ch_endymd <> '' AND ch_endymd >= '" & SqlText(Ymd) & "' )) "
        tSql += vbLf & " AND ch_kwamok " & IIf(tHanbang = True, " >= '80' ", " < '80' ") & " "
        tSql += vbLf & " ORDER BY ch_jabo ASC, ch_startymd DESC "

        myList = My_SELECT(myCon, tSql, WSREC.DBDir)
        If myList.Rows.Count < 1 Then
            Ibymd = ""
            Teymd = ""
            Startymd = ""
            Endymd = ""
            highRisk = "0"
            ibwonCheck = False
        Else
            Ibymd = Trim(myList.Rows(0)("it_ibymd") & "")
            Teymd = Trim(myList.Rows(0)("it_teymd") & "")
            Startymd = Trim(myList.Rows(0)("ch_startymd") & "")
            Endymd = Trim(myList.Rows(0)("ch_endymd") & "")
            highRisk = Trim(myList.Rows(0)("it_highrisk") & "")
            ibwonCheck = True
        End If

        myList.Dispose()
        myList = Nothing
    End Function

    ''' <summary>
    ''' True when the code equals nes_skcode or occurs anywhere inside nes_relcode. Example: "A01"
    ''' also matches a relcode list holding "A011". An empty code matches any row with a non-null
    ''' relcode.
    ''' </summary>
    Public Function nhicExSkCheck(skCode As Object) As Boolean
        Dim sql As String, myView As DataTable

        sql = " SELECT * FROM nhicexsk "
        sql += vbLf & " WHERE nes_skcode = '" & SqlText(CStr(skCode & "")) & "' "
        sql += vbLf & " OR nes_relcode LIKE '%" & SqlText(CStr(skCode & "")) & "%' "

        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            nhicExSkCheck = False
        Else
            nhicExSkCheck = True
        End If

        myView.Dispose()
    End Function

    ''' <summary>
    ''' Drug and material codes (Yakgu 3 or 8) are compared on 8 characters and all others on 5;
    ''' tHabang does not change the result.
    ''' </summary>
    Public Function codeLenSeek(Yakgu As String, Optional tHabang As Boolean = False) As Integer
        Select Case Trim(Yakgu)
            Case "3", "8"
                codeLenSeek = 8
            Case Else
                codeLenSeek = 5
        End Select
    End Function

    ''' <summary>
    ''' Fills obmcR from the first bigupmatchcode row whose code shares the prefix of yCode.
    ''' Example: Yakgu "1" and yCode "AB1234" compare on "AB123". The query has no ORDER BY, so with
    ''' several matches the row taken is whichever comes first. On no match, obmcR stays freshly
    ''' initialized and False is returned.
    ''' </summary>
    Public Function bigupMatchCodeCheck(ByRef obmcR As modNhicBigupStructure.bigupMatchCodeRecord, yCode As String, Yakgu As String, Optional tHabang As Boolean = False) As Boolean
        Dim SqlErr As Boolean, sql As String, myView As DataTable
        Dim codeLen As Integer

        codeLen = codeLenSeek(Yakgu)

        obmcR.Initialize()

        sql = " SELECT * FROM bigupmatchcode "
        sql += vbLf & " LEFT JOIN bigupbase ON bb_code = bmc_code "
        sql += vbLf & " WHERE LEFT(bmc_ycode, " & codeLen & ") = '" & SqlText(Left(yCode, codeLen)) & "' "
        myView = My_SELECT(myCon, sql, WSREC.DBDir)
        If myView.Rows.Count < 1 Then
            bigupMatchCodeCheck = False
        Else
            obmcR = modNhicBigupStructure.bmcReadFromRs(myView.Rows(0))
            ' The LEFT JOIN leaves the bb_ columns null when no base row exists; appending ""
            ' turns them into empty strings.
            obmcR.Name = Trim(myView.Rows(0)("bb_name") & "")
            obmcR.Subject = Trim(myView.Rows(0)("bb_subject") & "")
            obmcR.Gubun = Trim(myView.Rows(0)("bb_gubun") & "")
            bigupMatchCodeCheck = True
        End If

        myView.Dispose()
        myView = Nothing
    End Function

    ''' <summary>
    ''' Fills a combo with the distinct non-empty values of fieldName from bigupbase, keeping
    ''' whatever text the user had typed across the clear. cmbObj is late-bound, so any control with
    ''' Items and Text works.
    ''' </summary>
    Public Sub classComboSet(cmbObj As Object, fieldName As String, Optional tHanbang As Boolean = False, Optional lClass As String = "", Optional mClass As String = "")
        Dim sql As String, myList As DataTable

        Dim oldVal As String = cmbObj.Text
        cmbObj.Items.Clear()
        cmbObj.Text = oldVal

        '   콤보박스 두줄표기 위해...
        sql = " SELECT " & fieldName & " FROM bigupbase "
        ' mClass narrows the list only together with lClass; on its own it is ignored.
        If Trim(lClass) <> "" Then
            sql += " WHERE bb_lclass = '" & SqlText(lClass) & "' "
            If Trim(mClass) <> "" Then
                sql += " AND bb_mclass = '" & SqlText(mClass) & "' "
            End If
        End If
        sql += " GROUP BY " & fieldName & " "
        sql += " ORDER BY " & fieldName & " "
        myList = My_SELECT(myCon, sql, WSREC.DBDir)
        If myList.Rows.Count < 1 Then
            myList.Dispose()
            myList = Nothing
            Exit Sub
        End If

        For Each MyRow As DataRow In myList.Rows
            If Trim(Trim(MyRow(fieldName) & "")) <> "" Then
                Call csCombo.ItemsAdd(cmbObj, Replace(Trim(MyRow(fieldName) & ""), vbLf, Chr(2)))
            End If
        Next

        myList.Dispose()
        myList = Nothing
    End Sub

    ''' <summary>
    ''' Writes the match result onto every fee row with this code. ys_etc23 becomes "2" when
    ''' Exception is "1", otherwise "1" when a match code is given, otherwise "0". Example:
    ''' Exception "0" with Code "X" gives "1". ys_etc25 holds Subject, Gubun and Name joined with no
    ''' separator.
    ''' </summary>
    Public Sub ysTableUpdate(ysCode As String, Exception As String, Code As String, Subject As String, Gubun As String, Name As String, Optional tHanbang As Boolean = False)
        Dim SqlErr As Boolean, sql As String
        Dim tBoz As String = IIf(tHanbang = True, "hys", "ys")
        Dim rValue As String = "0"

        If Trim(Exception) = "1" Then
            rValue = "2"
        Else
            If Trim(Code) <> "" Then
                rValue = "1"
            End If
        End If

        sql = " UPDATE " & tBoz & " SET "
        sql += vbLf & " ys_etc23 = '" & rValue & "', "
        sql += vbLf & " ys_etc24 = '" & SqlText(Code) & "', "
        sql += vbLf & " ys_etc25 = '" & SqlText(Subject & Gubun & Name) & "' "
        sql += vbLf & " WHERE ys_code = '" & SqlText(ysCode) & "' "
        Call My_EXECUTE(myCon, sql, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Removes the error row for the Y/H flag and internal code, for example once the code has been
    ''' matched.
    ''' </summary>
    Public Sub errorTableDelete(errTbl As String, YH As String, ysCode As String)
        Dim sql As String
        sql = " DELETE FROM test.`" & errTbl & "` "
        sql += vbLf & " WHERE bel_yh = '" & SqlText(YH) & "' "
        sql += vbLf & " AND bel_yscode = '" & SqlText(ysCode) & "' "
        Call My_EXECUTE(myCon, sql, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Escapes a value for use inside single quotes in MySQL; appending "" turns Nothing into an
    ''' empty string first. Numbers and table or column names are concatenated elsewhere without it.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return MySqlHelper.EscapeString(value & "")
    End Function
End Module
