' Holds plain value-type records for the bigup tables and the functions that fill them from
' database rows. bbReadFromCode is the only member that runs a query: it selects the bigupbase
' rows whose date range covers a given day and passes the newest one to bbReadFromRs. Each
' ReadFromRs function takes a DataRow whose column names carry a table prefix (bb_, bmc_, nbl_,
' bel_). It calls Initialize first, so every field starts as an empty string or zero, and then
' copies the mapped columns over it. Fields without a mapped column therefore reach the caller at
' those defaults.
Imports pelnodexModCommon.modCommon
Imports MySql.Data.MySqlClient

Module modNhicBigupStructure
    ''' <summary>
    ''' One bigupbase row as read by bbReadFromRs; the field subjeftName2 is filled from the
    ''' bb_subjectname2 column.
    ''' </summary>
    Public Structure bigupBaseRecord
        Public Code As String
        Public Seq As Integer
        Public Ymd As String
        Public Name As String
        Public lClass As String
        Public mClass As String
        Public sClass As String
        Public Subject As String
        Public subjectName1 As String
        Public subjeftName2 As String
        Public Gubun As String
        Public gubunName As String
        Public Medical As String
        Public Dental As String
        Public Herb As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        ''' <summary>
        ''' Sets every string to an empty string and Seq to zero; a structure created with New
        ''' starts with its strings as Nothing, so the read functions call this first to let callers
        ''' use string members without a null check.
        ''' </summary>
        Public Sub Initialize()
            Code = ""
            Seq = 0
            Ymd = ""
            Name = ""
            lClass = ""
            mClass = ""
            sClass = ""
            Subject = ""
            subjectName1 = ""
            subjeftName2 = ""
            Gubun = ""
            gubunName = ""
            Medical = ""
            Dental = ""
            Herb = ""
            Etc1 = ""
            Etc2 = ""
            Etc3 = ""
            Etc4 = ""
            Etc5 = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Match-code record filled by bmcReadFromRs from bmc_ columns; the Integer field Len is a
    ''' member of the record and is unrelated to the string-length function of the same name.
    ''' </summary>
    Public Structure bigupMatchCodeRecord
        Public Exception As String
        Public yCode As String
        Public Len As Integer
        Public gubunName As String
        Public subjectName1 As String
        Public lClass As String
        Public mClass As String
        Public sClass As String
        Public Subject As String
        Public Code As String
        Public Medical As String
        Public Dental As String
        Public Herb As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        Public Name As String
        Public Gubun As String
        ''' <summary>
        ''' Resets every field, including Name and Gubun, which bmcReadFromRs never assigns, so
        ''' those two always come back empty from that function.
        ''' </summary>
        Public Sub Initialize()
            Exception = ""
            yCode = ""
            Len = 0
            gubunName = ""
            subjectName1 = ""
            lClass = ""
            mClass = ""
            sClass = ""
            Subject = ""
            Code = ""
            Medical = ""
            Dental = ""
            Herb = ""
            Etc1 = ""
            Etc2 = ""
            Etc3 = ""
            Etc4 = ""
            Etc5 = ""
            Name = ""
            Gubun = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Keyword-match record; no function in this module fills it from a row, so its fields hold
    ''' only what Initialize or other code puts there.
    ''' </summary>
    Public Structure bigupMatchKeywordRecord
        Public Code As String
        Public Seq As Integer
        Public Index As String
        Public Accuracy As String
        Public gubunName As String
        Public Medical As String
        Public Dental As String
        Public Herb As String
        Public lClass As String
        Public mClass As String
        Public sClass As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        Public Sub Initialize()
            Code = ""
            Seq = 0
            Index = ""
            Accuracy = ""
            gubunName = ""
            Medical = ""
            Dental = ""
            Herb = ""
            lClass = ""
            mClass = ""
            sClass = ""
            Etc1 = ""
            Etc2 = ""
            Etc3 = ""
            Etc4 = ""
            Etc5 = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Keyword sub-record identified by Code and Seq plus kwdGubun and kwdSeq; like
    ''' bigupMatchKeywordRecord, it has no row reader in this module.
    ''' </summary>
    Public Structure bigupMatchKeywordSubRecord
        Public Code As String
        Public Seq As Integer
        Public kwdGubun As String
        Public kwdSeq As Integer
        Public Keyword As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        Public Sub Initialize()
            Code = ""
            Seq = 0
            kwdGubun = ""
            kwdSeq = 0
            Keyword = ""
            Etc1 = ""
            Etc2 = ""
            Etc3 = ""
            Etc4 = ""
            Etc5 = ""
        End Sub
    End Structure

    ''' <summary>
    ''' List record filled by nblReadFromRs from nbl_ columns; Auto, Danga, Quantity and Kumak are
    ''' Double, seqNumber is Long and ibDays is Integer, which fixes the types those columns are
    ''' converted to.
    ''' </summary>
    Public Structure nhicBigupListRecord
        Public Auto As Double
        Public Ym As String
        Public yoyangKiho As String
        Public seqNumber As Long
        Public Chart As String
        Public Inymd As String
        Public Yuhyung As String
        Public Weibgu As String                 '외부구분(원내/원외)
        Public Suname As String
        Public birthDay As String
        Public nhicYuhyung As String
        Public Dept As String
        Public ibDays As Integer
        Public YH As String
        Public Subject As String
        Public subjectName As String
        Public Code As String
        Public Name As String
        Public ysCode As String
        Public yCode As String
        Public ysName As String
        Public Yakgu As String
        Public notJumsu As String
        Public hmCode As String
        Public Gubun As String
        Public gubunName As String
        Public Danga As Double
        Public Quantity As Double
        Public Kumak As Double
        Public skCode1 As String
        Public skName1 As String
        Public skCode2 As String
        Public skName2 As String
        Public opCode As String
        Public opName As String
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        '추가
        Public Saup As String
        Public Jumin As String
        Public Ymd As String
        Public Ibymd As String
        Public Teymd As String
        Public Startymd As String
        Public Endymd As String
        Public Symd As String
        Public Eymd As String
        Public sSymd As String
        Public sEymd As String                     '22.07.16
        Public Chojae As String                     '22.07.16
        Public Age As Integer                       '22.08.16
        Public highRisk As String
        Public Kwamok As String
        ''' <summary>
        ''' Clears every field, including the added block, so a record reused for another row
        ''' carries nothing over from the previous one.
        ''' </summary>
        Public Sub Initialize()
            Auto = 0
            Ym = ""
            yoyangKiho = ""
            seqNumber = 0
            Chart = ""
            Inymd = ""
            Yuhyung = ""
            Weibgu = ""
            Suname = ""
            birthDay = ""
            nhicYuhyung = ""
            Dept = ""
            ibDays = 0
            YH = ""
            Subject = ""
            subjectName = ""
            Code = ""
            Name = ""
            ysCode = ""
            yCode = ""
            ysName = ""
            Yakgu = ""
            notJumsu = ""
            hmCode = ""
            Gubun = ""
            gubunName = ""
            Danga = 0
            Quantity = 0
            Kumak = 0
            skCode1 = ""
            skName1 = ""
            skCode2 = ""
            skName2 = ""
            opCode = ""
            opName = ""
            Etc1 = ""
            Etc2 = ""
            Etc3 = ""
            Etc4 = ""
            Etc5 = ""
            Saup = ""
            Jumin = ""
            Ymd = ""
            Ibymd = ""
            Teymd = ""
            Startymd = ""
            Endymd = ""
            Symd = ""
            Eymd = ""
            sSymd = ""
            sEymd = ""
            Chojae = ""
            Age = 0
            highRisk = ""
            Kwamok = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Code-level record read from bel_ columns; belReadFromRs fills only the six fields from YH to
    ''' hmCode, leaving exGubun through Kumak at their Initialize defaults.
    ''' </summary>
    Public Structure bigupCodeRecord
        Public YH As String
        Public ysCode As String
        Public yCode As String
        Public ysName As String
        Public Yakgu As String
        Public hmCode As String
        Public exGubun As String
        Public Code As String
        Public Name As String
        Public Exception As String
        Public Subject As String
        Public Gubun As String
        Public subjectName As String
        Public gubunName As String
        Public notJumsu As String
        Public Danga As Double
        Public Quantity As Double
        Public Kumak As Double
        Public Sub Initialize()
            YH = ""
            ysCode = ""
            yCode = ""
            ysName = ""
            Yakgu = ""
            hmCode = ""
            exGubun = ""
            Code = ""
            Name = ""
            Exception = ""
            Subject = ""
            Gubun = ""
            subjectName = ""
            gubunName = ""
            notJumsu = ""
            Danga = 0
            Quantity = 0
            Kumak = 0
        End Sub
    End Structure

    ''' <summary>
    ''' Looks up the bigupbase row for Code that is in force on Ymd. Returns True with that row in
    ''' obbR, or False with obbR left as an initialized, empty record when no row covers that day.
    ''' </summary>
    Public Function bbReadFromCode(ByRef obbR As bigupBaseRecord, ByVal Code As String, ByVal Ymd As String) As Boolean
        ' Reset first so that the False path never hands back values from whatever record the
        ' caller passed in by reference.
        obbR.Initialize()
        Dim SQL As String = ""
        SQL = " SELECT * FROM bigupbase "
        ' Appending an empty string turns a Nothing argument into an empty string before escaping;
        ' each value is escaped with MySqlHelper.EscapeString because it is concatenated into the
        ' SQL text inside single quotes.
        SQL = SQL & vbLf & " WHERE bb_code = '" & MySqlHelper.EscapeString(Code & "") & "' "
        ' The two bounds keep rows whose range from bb_ymd to bb_eymd includes Ymd, compared as
        ' strings; that ordering matches date order only for fixed-width values such as yyyyMMdd,
        ' e.g. 20230515 lies inside 20230101 to 20231231.
        SQL = SQL & vbLf & " AND bb_ymd <= '" & MySqlHelper.EscapeString(Ymd & "") & "' "
        SQL = SQL & vbLf & " AND bb_eymd >= '" & MySqlHelper.EscapeString(Ymd & "") & "' "
        ' When ranges overlap, the latest start sorts first: for Ymd 20230515, rows starting
        ' 20230101 and 20230301 both match, and the 20230301 row becomes row 0.
        SQL = SQL & vbLf & " ORDER BY bb_ymd DESC "
        Dim dt As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        ' No covering row: dispose the table and report failure; obbR still holds the empty values
        ' from Initialize.
        If dt.Rows.Count < 1 Then
            dt.Dispose()
            dt = Nothing
            Return False
        End If
        ' Only row 0 is mapped, so any further matching rows are ignored.
        obbR = bbReadFromRs(dt.Rows(0))
        dt.Dispose()
        dt = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Maps one bigupbase row to a record; the row must contain every bb_ column named below, since
    ''' DataRow.Item throws an ArgumentException for a column name the table does not have.
    ''' </summary>
    Public Function bbReadFromRs(ByVal dR As DataRow) As bigupBaseRecord
        Dim obbR As New bigupBaseRecord
        obbR.Initialize()
        ' Appending an empty string turns DBNull or Nothing into text, and Trim$ then drops
        ' surrounding spaces, so string fields are never Nothing after this step.
        obbR.Code = Trim$(dR.Item("bb_code") & "")
        ' Numeric columns skip the empty-string guard and are converted straight to the field
        ' type, so they rely on the column holding a value that converts, such as an integer for
        ' bb_seq.
        obbR.Seq = dR.Item("bb_seq")
        obbR.Ymd = Trim$(dR.Item("bb_ymd") & "")
        obbR.Name = Trim$(dR.Item("bb_name") & "")
        obbR.lClass = Trim$(dR.Item("bb_lclass") & "")
        obbR.mClass = Trim$(dR.Item("bb_mclass") & "")
        obbR.sClass = Trim$(dR.Item("bb_sclass") & "")
        obbR.Subject = Trim$(dR.Item("bb_subject") & "")
        obbR.subjectName1 = Trim$(dR.Item("bb_subjectname1") & "")
        obbR.subjeftName2 = Trim$(dR.Item("bb_subjectname2") & "")
        obbR.Gubun = Trim$(dR.Item("bb_gubun") & "")
        obbR.gubunName = Trim$(dR.Item("bb_gubunname") & "")
        obbR.Medical = Trim$(dR.Item("bb_medical") & "")
        obbR.Dental = Trim$(dR.Item("bb_dental") & "")
        obbR.Herb = Trim$(dR.Item("bb_herb") & "")
        obbR.Etc1 = Trim$(dR.Item("bb_etc1") & "")
        obbR.Etc2 = Trim$(dR.Item("bb_etc2") & "")
        obbR.Etc3 = Trim$(dR.Item("bb_etc3") & "")
        obbR.Etc4 = Trim$(dR.Item("bb_etc4") & "")
        obbR.Etc5 = Trim$(dR.Item("bb_etc5") & "")
        Return obbR
    End Function

    ''' <summary>
    ''' Maps one row with bmc_ columns into a match-code record, using the same trim-and-default
    ''' pattern as bbReadFromRs for its string columns.
    ''' </summary>
    Public Function bmcReadFromRs(ByVal dR As DataRow) As bigupMatchCodeRecord
        Dim obmcR As New bigupMatchCodeRecord
        obmcR.Initialize()
        obmcR.Exception = Trim$(dR.Item("bmc_exception") & "")
        obmcR.yCode = Trim$(dR.Item("bmc_ycode") & "")
        ' bmc_len is the only numeric column here and, like bb_seq, goes into its Integer field
        ' without a null guard.
        obmcR.Len = dR.Item("bmc_len")
        obmcR.gubunName = Trim$(dR.Item("bmc_gubunname") & "")
        obmcR.subjectName1 = Trim$(dR.Item("bmc_subjectname1") & "")
        obmcR.lClass = Trim$(dR.Item("bmc_lclass") & "")
        obmcR.mClass = Trim$(dR.Item("bmc_mclass") & "")
        obmcR.sClass = Trim$(dR.Item("bmc_sclass") & "")
        obmcR.Subject = Trim$(dR.Item("bmc_subject") & "")
        obmcR.Code = Trim$(dR.Item("bmc_code") & "")
        obmcR.Medical = Trim$(dR.Item("bmc_medical") & "")
        obmcR.Dental = Trim$(dR.Item("bmc_dental") & "")
        obmcR.Herb = Trim$(dR.Item("bmc_herb") & "")
        obmcR.Etc1 = Trim$(dR.Item("bmc_etc1") & "")
        obmcR.Etc2 = Trim$(dR.Item("bmc_etc2") & "")
        obmcR.Etc3 = Trim$(dR.Item("bmc_etc3") & "")
        obmcR.Etc4 = Trim$(dR.Item("bmc_etc4") & "")
        obmcR.Etc5 = Trim$(dR.Item("bmc_etc5") & "")
        Return obmcR
    End Function

    ''' <summary>
    ''' Maps one row with nbl_ columns; nbl_auto, nbl_seqnumber, nbl_ibdays, nbl_danga, nbl_quantity
    ''' and nbl_kumak are converted directly to their numeric fields, while every other mapped
    ''' column gets the trim-and-default treatment.
    ''' </summary>
    Public Function nblReadFromRs(ByVal dR As DataRow) As nhicBigupListRecord
        Dim onblR As New nhicBigupListRecord
        onblR.Initialize()
        onblR.Auto = dR.Item("nbl_auto")
        onblR.Ym = Trim$(dR.Item("nbl_ym") & "")
        onblR.yoyangKiho = Trim$(dR.Item("nbl_yoyangkiho") & "")
        onblR.seqNumber = dR.Item("nbl_seqnumber")
        onblR.Chart = Trim$(dR.Item("nbl_chart") & "")
        onblR.Inymd = Trim$(dR.Item("nbl_inymd") & "")
        onblR.Yuhyung = Trim$(dR.Item("nbl_yuhyung") & "")
        onblR.Suname = Trim$(dR.Item("nbl_suname") & "")
        onblR.birthDay = Trim$(dR.Item("nbl_birthday") & "")
        onblR.nhicYuhyung = Trim$(dR.Item("nbl_nhicyuhyung") & "")
        onblR.Dept = Trim$(dR.Item("nbl_dept") & "")
        onblR.Weibgu = Trim$(dR.Item("nbl_weibgu") & "")
        onblR.ibDays = dR.Item("nbl_ibdays")
        onblR.Subject = Trim$(dR.Item("nbl_subject") & "")
        onblR.subjectName = Trim$(dR.Item("nbl_subjectname") & "")
        onblR.Code = Trim$(dR.Item("nbl_code") & "")
        onblR.Name = Trim$(dR.Item("nbl_name") & "")
        onblR.ysCode = Trim$(dR.Item("nbl_yscode") & "")
        onblR.yCode = Trim$(dR.Item("nbl_ycode") & "")
        onblR.ysName = Trim$(dR.Item("nbl_ysname") & "")
        onblR.Yakgu = Trim$(dR.Item("nbl_yakgu") & "")
        onblR.hmCode = Trim$(dR.Item("nbl_hmcode") & "")
        onblR.Gubun = Trim$(dR.Item("nbl_gubun") & "")
        onblR.gubunName = Trim$(dR.Item("nbl_gubunname") & "")
        onblR.Danga = dR.Item("nbl_danga")
        onblR.Quantity = dR.Item("nbl_quantity")
        onblR.Kumak = dR.Item("nbl_kumak")
        onblR.skCode1 = Trim$(dR.Item("nbl_skcode1") & "")
        onblR.skName1 = Trim$(dR.Item("nbl_skname1") & "")
        onblR.skCode2 = Trim$(dR.Item("nbl_skcode2") & "")
        onblR.skName2 = Trim$(dR.Item("nbl_skname2") & "")
        onblR.opCode = Trim$(dR.Item("nbl_opcode") & "")
        onblR.opName = Trim$(dR.Item("nbl_opname") & "")
        onblR.Etc1 = Trim$(dR.Item("nbl_etc1") & "")
        onblR.Etc2 = Trim$(dR.Item("nbl_etc2") & "")
        onblR.Etc3 = Trim$(dR.Item("nbl_etc3") & "")
        onblR.Etc4 = Trim$(dR.Item("nbl_etc4") & "")
        onblR.Etc5 = Trim$(dR.Item("nbl_etc5") & "")

        ' YH and notJumsu are not read above either, so along with the added block they are
        ' returned at their Initialize defaults.
        Return onblR
    End Function

    ''' <summary>
    ''' Reads only six bel_ columns, so the row needs just those columns for the call to succeed;
    ''' none of them is numeric, and each DBNull becomes an empty string.
    ''' </summary>
    Public Function belReadFromRs(ByVal dR As DataRow) As bigupCodeRecord
        Dim obelR As New bigupCodeRecord
        obelR.Initialize()
        obelR.YH = Trim$(dR.Item("bel_yh") & "")
        obelR.ysCode = Trim$(dR.Item("bel_yscode") & "")
        obelR.yCode = Trim$(dR.Item("bel_ycode") & "")
        obelR.ysName = Trim$(dR.Item("bel_ysname") & "")
        obelR.Yakgu = Trim$(dR.Item("bel_yakgu") & "")
        obelR.hmCode = Trim$(dR.Item("bel_hmcode") & "")

        Return obelR
    End Function

    ''' <summary>
    ''' Log record read by nlogReadFromRs; its columns use the same nbl_ prefix as
    ''' nhicBigupListRecord, so the two readers are told apart only by the column names they expect.
    ''' </summary>
    Public Structure nhicBigupLogRecord
        Public Auto As Double
        Public Saup As String
        Public Ym As String
        Public Computer As String
        Public userID As String
        Public sDate As String
        Public mDate As String
        Public eDate As String
        Public totalCount As Integer
        Public bigupCount As Integer
        Public bigupCodeCount As Integer
        Public errorCount As Integer
        Public errorCodeCount As Integer
        Public Etc1 As String
        Public Etc2 As String
        Public Etc3 As String
        Public Etc4 As String
        Public Etc5 As String
        Public Sub Initialize()
            Auto = 0
            Saup = ""
            Ym = ""
            Computer = ""
            userID = ""
            sDate = ""
            mDate = ""
            eDate = ""
            totalCount = 0
            bigupCount = 0
            bigupCodeCount = 0
            errorCount = 0
            errorCodeCount = 0
            Etc1 = ""
            Etc2 = ""
            Etc3 = ""
            Etc4 = ""
            Etc5 = ""
        End Sub
    End Structure

    ''' <summary>
    ''' Maps one row to a log record; nbl_auto and the four count columns it reads are converted
    ''' directly, so they must hold numeric values.
    ''' </summary>
    Public Function nlogReadFromRs(ByVal dR As DataRow) As nhicBigupLogRecord
        Dim onlogR As New nhicBigupLogRecord
        onlogR.Initialize()
        onlogR.Auto = dR.Item("nbl_auto")
        onlogR.Saup = Trim$(dR.Item("nbl_saup") & "")
        onlogR.Ym = Trim$(dR.Item("nbl_ym") & "")
        onlogR.Computer = Trim$(dR.Item("nbl_computer") & "")
        onlogR.userID = Trim$(dR.Item("nbl_userid") & "")
        onlogR.sDate = Trim$(dR.Item("nbl_sdate") & "")
        onlogR.mDate = Trim$(dR.Item("nbl_mdate") & "")
        onlogR.eDate = Trim$(dR.Item("nbl_edate") & "")
        onlogR.totalCount = dR.Item("nbl_totalcount")
        onlogR.bigupCount = dR.Item("nbl_bigupcount")
        onlogR.errorCount = dR.Item("nbl_errorcount")
        onlogR.errorCodeCount = dR.Item("nbl_errorcodecount")
        onlogR.Etc1 = Trim$(dR.Item("nbl_etc1") & "")
        onlogR.Etc2 = Trim$(dR.Item("nbl_etc2") & "")
        onlogR.Etc3 = Trim$(dR.Item("nbl_etc3") & "")
        onlogR.Etc4 = Trim$(dR.Item("nbl_etc4") & "")
        onlogR.Etc5 = Trim$(dR.Item("nbl_etc5") & "")
        ' bigupCodeCount has no column read above, so it is returned as zero from Initialize.
        Return onlogR
    End Function
End Module
