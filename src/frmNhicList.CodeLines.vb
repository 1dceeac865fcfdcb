' Turns tab-separated code-list text into nhicCodeListRecord entries and supplies the lookups that
' go with them. slLineToType splits the text into CRLF lines and tab fields, normalises Gu and
' copies the amounts. It then picks one of four nhicHmSeek mappings from yoyangGubun and Habang to
' derive hmCode. Each entry gets a composite inKey, and the array is re-sorted by jclSort.
' SusulCodeSeek, nhicYuhyungSeek and maxIlyunSeek are separate helpers: a highest-price pick over
' that array, a code mapping, and the next nl_ilyun from nhicTable through myCon.
Imports Utility = pelnodexModCommon.Utility
Imports MySql.Data.MySqlClient
Imports pelnodexModels.Models
Imports pelnodexModCommon
Imports elveNix.frmPicking
Imports pelnodexControls

Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    '요양코드 배열에 옮기기
    Private Function slLineToType(ByRef nclR() As nhicCodeListRecord, slbLine As String, yoyangGubun As String) As Boolean
        Dim str(), Sl() As String
        Dim i As Long
        Dim RR As nhicCodeListRecord = New nhicCodeListRecord
        Dim btNo As Long

        If Trim(slbLine) = "" Then Return False
        ' New entries go after the current upper bound, so nclR must already be allocated; slot 0
        ' is never filled here, and the sort and SusulCodeSeek also start at 1.
        btNo = UBound(nclR)
        str = Split(slbLine, vbCrLf)
        For i = 0 To UBound(str)
            Sl = Split(str(i), vbTab)
            ' Lines with fewer than 30 tab fields are skipped. This includes the empty piece after
            ' a trailing CRLF.
            If UBound(Sl) < 29 Then Continue For
            RR.Initialize()
            RR.inKey = ""
            RR.ysCode = Trim(Sl(1))
            RR.yCode = Trim(Sl(2))
            RR.ysMyung = Trim(Sl(3))
            RR.Yakgu = Trim(Sl(4))
            RR.hCode = Trim(Sl(5))
            RR.mCode = Trim(Sl(6))
            RR.Gasan = Trim(Sl(7))
            RR.Gu = Trim(Sl(9))
            ' The first matching case wins: an empty field or "0" sorts below "1" and becomes "1",
            ' and "8" or "9" drops the whole line so it is never appended. Lowercase letters match
            ' through UCase, so "a" also becomes "1".
            Select Case UCase(RR.Gu)
                Case Is < "1"
                    RR.Gu = "1"
                Case "8", "9"
                    Continue For
                Case "1", "2", "5", "6"
                    RR.Gu = "4"
                Case "3"
                    RR.Gu = "3"
                Case "A", "B", "D", "E"
                    RR.Gu = "1"
                Case "7"
                    RR.Gu = "1"
                Case Else
                    RR.Gu = "4"
            End Select
            RR.weCode = Trim(Sl(10))
            RR.Ilto = 0
            ' IsNumeric guards each CDec, so a blank or non-numeric amount stays 0 instead of
            ' throwing; fields 8 and 17 to 20 are not read.
            If IsNumeric(Sl(11)) Then RR.Ilto = CDec(Sl(11))
            RR.Haesu = 0
            If IsNumeric(Sl(12)) Then RR.Haesu = CDec(Sl(12))
            RR.Chongto = 0
            If IsNumeric(Sl(13)) Then RR.Chongto = CDec(Sl(13))
            RR.hToyak = 0
            If IsNumeric(Sl(14)) Then RR.hToyak = CDec(Sl(14))
            RR.Danga = 0
            If IsNumeric(Sl(15)) Then RR.Danga = CDec(Sl(15))
            RR.Kumak = 0
            If IsNumeric(Sl(16)) Then RR.Kumak = CDec(Sl(16))
            RR.bonKumak = 0
            If IsNumeric(Sl(21)) Then RR.bonKumak = CDec(Sl(21))
            RR.chungKumak = 0
            If IsNumeric(Sl(22)) Then RR.chungKumak = CDec(Sl(22))
            RR.allKumak = 0
            If IsNumeric(Sl(23)) Then RR.allKumak = CDec(Sl(23))
            RR.selectKumak = 0
            If IsNumeric(Sl(24)) Then RR.selectKumak = CDec(Sl(24))
            RR.bigupKumak = 0
            If IsNumeric(Sl(25)) Then RR.bigupKumak = CDec(Sl(25))
            RR.Habang = Trim(Sl(26))
            RR.bonIndex = Trim(Sl(27))
            RR.ohCode = Trim(Sl(28))
            RR.omCode = Trim(Sl(29))
            ' yoyangGubun "6" or "7" selects the HH/HY tables and any other value selects YH/YY;
            ' within each pair, Habang "1" picks the H variant.
            Select Case Trim(yoyangGubun)
                Case "6", "7"
                    If Trim(RR.Habang) = "1" Then
                        RR.hmCode = nhicHmSeekHH(RR.ohCode, RR.omCode, RR.bonIndex, RR.Gu, RR.Yakgu)
                    Else
                        RR.hmCode = nhicHmSeekHY(RR.ohCode, RR.omCode, RR.bonIndex, RR.Gu, RR.Yakgu)
                    End If
                Case Else
                    If Trim(RR.Habang) = "1" Then
                        RR.hmCode = nhicHmSeekYH(RR.ohCode, RR.omCode, RR.bonIndex, RR.Gu, RR.Yakgu)
                    Else
                        RR.hmCode = nhicHmSeekYY(RR.ohCode, RR.omCode, RR.bonIndex, RR.Gu, RR.Yakgu)
                    End If
            End Select
            ' The key is plain string concatenation, for example hmCode "02", Danga 1500 and Ilto
            ' 3 contribute "02", "1500" and "3" at their positions, so entries compare as text,
            ' not as numbers.
            RR.inKey = Trim(RR.hmCode) + Trim(RR.ysCode) + Trim(RR.yCode) + CStr(RR.Danga) + Trim(RR.weCode) + Trim(RR.Gu) + CStr(RR.Ilto) + CStr(RR.Haesu) + RR.Habang
            btNo = btNo + 1
            ReDim Preserve nclR(btNo)
            nclR(btNo) = RR
        Next
        ' Sorting runs after every call, so entries appended by repeated calls end up ordered
        ' together.
        jclSort(nclR)
        Return True
    End Function
    ''' <summary>
    ''' Exchange sort over indexes 1 to UBound by string comparison of inKey; index 0 is left in
    ''' place, and with fewer than two filled slots nothing moves. Because the keys are text, a
    ''' Danga of "900" sorts after "1500".
    ''' </summary>
    Private Sub jclSort(ByRef nclR() As nhicCodeListRecord)
        Dim i As Integer, m As Integer, j As Integer
        Dim bb As nhicCodeListRecord
        m = UBound(nclR)
        For i = 1 To m - 1
            For j = i + 1 To m
                If nclR(i).inKey > nclR(j).inKey Then
                    bb = nclR(j) : nclR(j) = nclR(i) : nclR(i) = bb
                End If
            Next
        Next
    End Sub

    Private Function nhicHmSeekYY(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        ' bonIndex "1" to "3" takes precedence over every hCode rule.
        Select Case Trim(bonIndex)
            Case "1" : Return "21"
            Case "2" : Return "22"
            Case "3" : Return "23"
        End Select
        Select Case UCase(Gu)
            Case "A", "B"
                Return "20"
        End Select
        ' Several codes branch on the first character of mCode. For example, hCode "08" with Yakgu
        ' "1" and mCode "31" gives "14", and with mCode "21" gives "07"; Yakgu "8" gives "11"
        ' regardless of mCode.
        Select Case Trim(hCode)
            Case "01"
                Return "01"
            Case "02"
                If Strings.Left(mCode, 1) = "9" Then
                    Return "03"
                Else
                    Return "02"
                End If
            Case "03"
                Return "04"
            Case "04"
                Return "05"
            Case "05"
                Return "06"
            Case "06"
                Return "12"
            Case "07"
                Return "13"
            Case "08"
                If Trim(Yakgu) = "8" Then
                    Return "11"
                Else
                    If Strings.Left(mCode, 1) = "3" Then Return "14" Else Return "07"
                End If
            Case "09" ' =>신경외과
                If Strings.Left(mCode, 1) = "3" Then Return "18" Else Return "08"
            Case "10"
                If Strings.Left(mCode, 1) = "2" Then Return "10" Else Return "09"
            Case "11"
                Return "15"
            Case "12"
                If Strings.Left(mCode, 1) = "2" Then Return "17" Else Return "16"
            Case "15"
                If Strings.Left(mCode, 1) = "6" Then Return "19" Else Return "24"
        End Select
        ' Any hCode not listed, including "13" and "14", maps to "24".
        Return "24"
    End Function
    Private Function nhicHmSeekYH(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        ' Only bonIndex "1" and "3" short-circuit here; "2" falls through to the hCode rules.
        Select Case Trim(bonIndex)
            Case "1" : Return "18"
            Case "3" : Return "19"
        End Select
        Select Case UCase(Gu)
            Case "A", "B"
                Return "20"
        End Select
        Select Case Trim(hCode)
            Case "01"
                Return "01"
            Case "02"
                If Strings.Left(mCode, 1) = "9" Then
                    Return "03"
                Else
                    Return "02"
                End If
            Case "03"
                Return "04"
            Case "04"
                Return "05"
            Case "06"
                Return "12"
            Case "08"
                If Trim(Yakgu) = "8" Then
                    Return "11"
                Else
                    ' For hCode "08", an mCode starting with "3" returns "20" and anything else
                    ' falls to "07".
                    If Strings.Left(mCode, 1) = "3" Then Return "20"
                End If
                Return "07"
            Case "09" ' ->신경외과
                If Strings.Left(mCode, 1) = "3" Then Return "17" Else Return "08"
            Case "10"
                If Strings.Left(mCode, 1) = "2" Then Return "10" Else Return "09"
            Case "11"
                Return "14"
            Case "12"
                If Strings.Left(mCode, 1) = "2" Then Return "16" Else Return "15"
        End Select
        ' Unlisted hCodes, including "05" and "07", map to "20" in this table.
        Return "20"
    End Function

    Private Function nhicHmSeekHH(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        ' Only bonIndex "1" short-circuits, and Gu and Yakgu are not consulted in this table.
        If Trim(bonIndex) = "1" Then Return "18"
        Select Case Trim(hCode)
            Case "01"
                Return "01"
            Case "02"
                If Strings.Left(mCode, 1) = "9" Then
                    Return "03"
                Else
                    Return "02"
                End If
            Case "03"
                ' The exact match on mCode "40" moves hCode "03" from "04" to "13".
                If Trim(mCode) = "40" Then
                    Return "13"
                Else
                    Return "04"
                End If
            Case "04"
                Return "07"
            Case "05"
                Return "08"
            Case "06"
                Return "12"
            Case "07"
                Return "20"
            Case "15"
                If Trim(mCode) = "84" Then Return "13" Else Return "20"
        End Select
        Return "20"
    End Function
    ''' <summary>
    ''' Same rules as nhicHmSeekHH except that hCode "03" ignores mCode, "07" gives "13", and the
    ''' fallback is "24" rather than "20".
    ''' </summary>
    Private Function nhicHmSeekHY(hCode As String, mCode As String, bonIndex As String, Gu As String, Yakgu As String) As String
        If Trim(bonIndex) = "1" Then Return "18"
        Select Case Trim(hCode)
            Case "01"
                Return "01"
            Case "02"
                If Strings.Left(mCode, 1) = "9" Then
                    Return "03"
                Else
                    Return "02"
                End If
            Case "03"
                Return "04"
            Case "04"
                Return "07"
            Case "05"
                Return "08"
            Case "06"
                Return "12"
            Case "07"
                Return "13"
            Case Else
                Return "24"
        End Select
    End Function

    ''' <summary>
    ''' Picks the yCode with the largest Danga among entries with hCode "08", mCode "21" and Yakgu
    ''' "1". For example, prices 1200 and 3500 give the 3500 entry's code.
    ''' </summary>
    Private Function SusulCodeSeek(nclR() As nhicCodeListRecord) As String
        Dim i As Long, jj As Long, SusulCODE As String
        Dim j As Double
        ' 2021.04.07 : 가격이 제일높은 A1010구강을 선택요함
        jj = UBound(nclR)
        SusulCODE = ""
        ' Starting at 0 with a strict comparison means non-positive prices are never chosen and a
        ' tie keeps the earlier index; with no match the result is "".
        j = 0
        For i = 1 To jj
            With nclR(i)
                If Trim(.hCode) = "08" And Trim(.mCode) = "21" And Trim(.Yakgu) = "1" Then
                    If j < .Danga Then j = .Danga : SusulCODE = .yCode
                End If
            End With
        Next
        ' Only the first five characters of the chosen code are returned.
        Return Strings.Left(SusulCODE, 5)
    End Function
    Private Function nhicYuhyungSeek(Yuhyung As String, Jongbl As String) As String
        Select Case Trim(Yuhyung)
            Case "04" ' 배우자
                Return "1"
            Case "05"
                ' Only type "05" depends on Jongbl: "1" or "4" gives "2", and any other value
                ' gives "3".
                If Trim(Jongbl) = "1" OrElse Trim(Jongbl) = "4" Then
                    Return "2"
                Else
                    Return "3"
                End If
            Case "07" ' 부,모
                Return "5"
            Case "08" ' 본인
                Return "6"
            Case Else
                Return "4"
        End Select
    End Function
    Private Function maxIlyunSeek() As Long
        Dim rs As DataTable
        Dim sql As String

        '2019.09.13 : 쿼리 수정

        sql = " SELECT IFNULL(MAX(nl_ilyun), 0) AS ilyun FROM " & nhicTable
        rs = My_SELECT(myCon, sql, "test")
        If rs.Rows.Count < 1 Then
            maxIlyunSeek = 1
        Else
            ' The alias is "ilyun" but the lookup uses "Ilyun", which DataTable column lookup
            ' resolves case-insensitively. A stored maximum of 57 returns 58.
            maxIlyunSeek = rs.Rows(0)("Ilyun") + 1
        End If
        rs.Dispose()
        rs = Nothing
    End Function

End Class
