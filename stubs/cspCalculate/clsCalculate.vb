' Stand-in for the hospital program's calculation module cspCalculate.dll, which
' modNhicBgiupUpload loads by file name and calls late-bound. Each member works from its arguments
' and the code tables of the main database (WSREC.DBDir) over the library's connection:
'   codeDangaCalculate: the unit price of a code on a date. The price row in effect on that date
'     (jk/hjk, latest jk_ymd <= date; matched on the code or on its claim code jk_ycode, so a code
'     with surcharge suffixes finds its own row) gives jk_ildanga; without a row the caller's
'     price stands. Drugs and materials (yakgu 3, 4, 8) and codes flagged not-in-points
'     (notJumsu "1") are priced in won; any other price is relative points times the point unit
'     price the caller passes, rounded half up to the won.
'   ysReadFromCode: the code record (ys) with its claim code and price on the date (jk);
'     ReadResult is "" when found, otherwise says why not.
'   HospInfoSeek: the region class of a business on a date (table hospinfo, db/04_modules.sql).
'   naiCheck: the age band from a resident number on a date (1 under 1 year, 2 from 1 to under 3,
'     3 from 3 to under 6, 4 from 6 to under 65, 5 from 65); baby comes back "1" for a newborn
'     (under 28 days old), else "".
Imports MySql.Data.MySqlClient
Imports pelnodexModCommon.modCommon
Imports pelnodexCalculateStructure.clsCalculateStructure

Public Class clsCalculate

    Public Function codeDangaCalculate(ysCode As String, Ymd As String, Yakgu As String, notJumsu As String, Danga As Double,
                                       jumDanga As Double, Yuhyung As String, Gu As String, Optional tHanbang As Boolean = False) As Double
        Dim price As Double = Danga
        Dim dt = Query("SELECT jk_ildanga FROM `" & WSREC.DBDir & "`." & If(tHanbang, "hjk", "jk") &
                       " WHERE (jk_code = @code OR jk_ycode = @code) AND jk_ymd <= @ymd ORDER BY jk_ymd DESC LIMIT 1",
                       New MySqlParameter("@code", Trim(ysCode)), New MySqlParameter("@ymd", Trim(Ymd)))
        If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)(0)) Then price = CDbl(dt.Rows(0)(0))

        Select Case Trim(Yakgu)
            Case "3", "4", "8"
                Return price
        End Select
        If Trim(notJumsu) = "1" OrElse jumDanga <= 0 Then Return price
        Return Math.Round(price * jumDanga, 0, MidpointRounding.AwayFromZero)
    End Function

    Public Function ysReadFromCode(ysCode As String, Ymd As String, Yuhyung As String, Gu As String) As wysRecord
        Dim r As New wysRecord
        r.Initialize()
        r.Gu = Trim(Gu)

        Dim ys = Query("SELECT * FROM `" & WSREC.DBDir & "`.ys WHERE ys_code = @code LIMIT 1", New MySqlParameter("@code", Trim(ysCode)))
        If ys.Rows.Count = 0 Then
            r.ReadResult = "코드없음: " & ysCode
            Return r
        End If
        Dim row = ys.Rows(0)
        Dim jungji = Col(row, "ys_jungji")
        If jungji <> "" AndAlso jungji <= Trim(Ymd) Then
            r.ReadResult = "사용중지(" & jungji & "): " & ysCode
            Return r
        End If
        Dim hm = Col(row, "ys_hmcode")
        r.hCode = Left(hm, 2)
        r.mCode = Mid(hm, 3, 2)
        r.Yakgu = Col(row, "ys_yakgu")
        r.notJumsu = Col(row, "ys_etc4")
        If Col(row, "ys_gu") <> "" Then r.Gu = Col(row, "ys_gu")
        ' The record's flag columns carry the numbers of the ys columns they come from.
        r.Wys3 = Col(row, "ys_etc3")
        r.Wys8 = Col(row, "ys_etc8")
        r.Wys9 = Col(row, "ys_etc9")
        r.Wys14 = Col(row, "ys_etc14")
        r.Wys15 = Col(row, "ys_etc15")
        r.extendCode = Col(row, "ys_extendcode")
        r.naiChk = Col(row, "ys_naichk")

        Dim jk = Query("SELECT jk_ycode, jk_ildanga FROM `" & WSREC.DBDir & "`.jk WHERE jk_code = @code AND jk_ymd <= @ymd " &
                       "ORDER BY jk_ymd DESC LIMIT 1", New MySqlParameter("@code", Trim(ysCode)), New MySqlParameter("@ymd", Trim(Ymd)))
        If jk.Rows.Count = 0 Then
            r.ReadResult = "단가없음(" & Ymd & "): " & ysCode
            Return r
        End If
        r.yCode = Col(jk.Rows(0), "jk_ycode")
        r.Danga = Val(jk.Rows(0)("jk_ildanga") & "")
        Return r
    End Function

    Public Function HospInfoSeek(con As MySqlConnection, Gubun As String, Saup As String, Ymd As String, ByRef Region As String) As Boolean
        Dim dt = Query(con, "SELECT hi_region FROM `" & WSREC.DBDir & "`.hospinfo WHERE hi_gubun = @gubun AND hi_saup = @saup " &
                       "AND hi_ymd <= @ymd ORDER BY hi_ymd DESC LIMIT 1",
                       New MySqlParameter("@gubun", Trim(Gubun)), New MySqlParameter("@saup", Trim(Saup)), New MySqlParameter("@ymd", Trim(Ymd)))
        If dt.Rows.Count = 0 Then
            Region = ""
            Return False
        End If
        Region = Trim(dt.Rows(0)(0) & "")
        Return True
    End Function

    Public Function naiCheck(Jumin As String, Ymd As String, Optional ByRef Baby As String = "") As Integer
        Baby = ""
        Dim digits = New String((If(Jumin, "")).Where(Function(c) Char.IsDigit(c)).ToArray())
        Dim birth, onDay As Date
        If digits.Length < 7 OrElse Not Date.TryParseExact(Century(digits(6)) & digits.Substring(0, 6), "yyyyMMdd", Nothing,
                                                           Globalization.DateTimeStyles.None, birth) Then Return 0
        If Not Date.TryParseExact(Trim(Ymd), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, onDay) Then Return 0

        If (onDay - birth).TotalDays < 28 Then Baby = "1"
        Dim age = onDay.Year - birth.Year
        If onDay < birth.AddYears(age) Then age -= 1
        Select Case age
            Case Is < 1 : Return 1
            Case Is < 3 : Return 2
            Case Is < 6 : Return 3
            Case Is < 65 : Return 4
            Case Else : Return 5
        End Select
    End Function

    ''' <summary>The century from the 7th digit of a resident number: 3, 4, 7, 8 → 20; 9, 0 → 18; else 19.</summary>
    Private Shared Function Century(sexDigit As Char) As String
        Select Case sexDigit
            Case "3"c, "4"c, "7"c, "8"c : Return "20"
            Case "9"c, "0"c : Return "18"
            Case Else : Return "19"
        End Select
    End Function

    Private Shared Function Col(row As DataRow, name As String) As String
        If Not row.Table.Columns.Contains(name) Then Return ""
        Return Trim(row(name) & "")
    End Function

    Private Shared Function Query(sql As String, ParamArray ps As MySqlParameter()) As DataTable
        Return Query(myCon, sql, ps)
    End Function

    Private Shared Function Query(con As MySqlConnection, sql As String, ParamArray ps As MySqlParameter()) As DataTable
        Dim dt As New DataTable
        Using cmd As New MySqlCommand(sql, con)
            cmd.Parameters.AddRange(ps)
            Using da As New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

End Class
