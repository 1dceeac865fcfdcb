' Fills one row of the first sheet of the spreadsheet control sprNhicList from an nhicListRecord
' and then turns that row into one pipe-delimited text line. spreadAdd writes the record's header
' fields, then four groups of per-category amounts taken from the subR array, then the totals, and
' only after all of that calls spreadToText over columns 0 to 113 and stores the result in the
' "Text" column of the same row. The resident-number cell shows a masked value but keeps the full
' value in its Tag. spreadToText reads the Tag for that column, so the text line carries the full
' number while the grid shows the masked one. Every cell is found by its column name, so these
' names must match the sheet's column keys.
Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Row is passed ByRef but is never reassigned here. Each use converts it with CInt, so a value
    ''' outside the Integer range throws an OverflowException before anything is written.
    ''' </summary>
    Private Sub spreadAdd(ByRef Row As Long, nlR As nhicListRecord)
        With sprNhicList.Sheets(0)
            .Cells(CInt(Row), .Columns("요양기관기호").Index).Value = nlR.Yoyangkiho
            .Cells(CInt(Row), .Columns("종별").Index).Value = nlR.yoyangGubun
            .Cells(CInt(Row), .Columns("서식").Index).Value = nlR.Weibgu
            .Cells(CInt(Row), .Columns("환자성명").Index).Value = nlR.Suname
            ' The Tag holds the unmasked number as the first six characters, a hyphen, and the
            ' next seven; for example, "1234567890123" becomes "123456-7890123". spreadToText
            ' later reads this Tag instead of the cell's Value.
            .Cells(CInt(Row), .Columns("주민번호").Index).Tag = Strings.Left(nlR.Jumin, 6) & "-" & Mid(nlR.Jumin, 7, 7)
            ' The visible value keeps only the first six characters, the hyphen and the seventh
            ' character, followed by six asterisks. "1234567890123" is shown as "123456-7******",
            ' while the full value stays in the Tag set on the line above.
            .Cells(CInt(Row), .Columns("주민번호").Index).Value = Strings.Left(nlR.Jumin, 6) & "-" & Mid(nlR.Jumin, 7, 1) & "******"
            .Cells(CInt(Row), .Columns("입원/내원일자").Index).Value = nlR.Ymd
            .Cells(CInt(Row), .Columns("퇴원일자").Index).Value = nlR.Teymd
            .Cells(CInt(Row), .Columns("야간(공휴일)진료").Index).Value = nlR.Gonghyu
            .Cells(CInt(Row), .Columns("환자구분").Index).Value = nlR.jakYuhyung
            .Cells(CInt(Row), .Columns("질병군(DRG)번호").Index).Value = nlR.DRG
            .Cells(CInt(Row), .Columns("진료과목").Index).Value = nlR.Kwamok
            .Cells(CInt(Row), .Columns("주상병명").Index).Value = nlR.fSkCode
            .Cells(CInt(Row), .Columns("부상병명").Index).Value = nlR.lSkCode
            .Cells(CInt(Row), .Columns("주수술코드").Index).Value = nlR.SusulCode
            .Cells(CInt(Row), .Columns("산정특례진료여부").Index).Value = nlR.vCode
            .Cells(CInt(Row), .Columns("세부내역조사표 Key값").Index).Value = nlR.Ilyun

            ' The first group writes the bonKumak field of subR entries 1 to 19 and 21 to 25 into
            ' the plain-named category columns. Entry 20 is not used in this group.
            .Cells(CInt(Row), .Columns("진찰료").Index).Value = nlR.subR(1).bonKumak
            .Cells(CInt(Row), .Columns("입원료").Index).Value = nlR.subR(2).bonKumak
            .Cells(CInt(Row), .Columns("식대").Index).Value = nlR.subR(3).bonKumak
            .Cells(CInt(Row), .Columns("투약및조제료").Index).Value = nlR.subR(4).bonKumak
            .Cells(CInt(Row), .Columns("주사료").Index).Value = nlR.subR(5).bonKumak
            .Cells(CInt(Row), .Columns("마취료").Index).Value = nlR.subR(6).bonKumak
            .Cells(CInt(Row), .Columns("처치및수술료").Index).Value = nlR.subR(7).bonKumak
            .Cells(CInt(Row), .Columns("검사료").Index).Value = nlR.subR(8).bonKumak
            .Cells(CInt(Row), .Columns("영상진단료").Index).Value = nlR.subR(9).bonKumak
            .Cells(CInt(Row), .Columns("방사선치료료").Index).Value = nlR.subR(10).bonKumak
            .Cells(CInt(Row), .Columns("치료재료대").Index).Value = nlR.subR(11).bonKumak
            .Cells(CInt(Row), .Columns("재활및물리치료료").Index).Value = nlR.subR(12).bonKumak
            .Cells(CInt(Row), .Columns("정신요법료").Index).Value = nlR.subR(13).bonKumak
            .Cells(CInt(Row), .Columns("전혈및혈액성분제제료").Index).Value = nlR.subR(14).bonKumak
            .Cells(CInt(Row), .Columns("CT진단료").Index).Value = nlR.subR(15).bonKumak
            .Cells(CInt(Row), .Columns("MRI진단료").Index).Value = nlR.subR(16).bonKumak
            .Cells(CInt(Row), .Columns("PET진단료").Index).Value = nlR.subR(17).bonKumak
            .Cells(CInt(Row), .Columns("초음파진단료").Index).Value = nlR.subR(18).bonKumak
            .Cells(CInt(Row), .Columns("보철교정료").Index).Value = nlR.subR(19).bonKumak
            .Cells(CInt(Row), .Columns("선별급여").Index).Value = nlR.subR(21).bonKumak
            .Cells(CInt(Row), .Columns("65세이상등정액").Index).Value = nlR.subR(22).bonKumak
            .Cells(CInt(Row), .Columns("정액수가(요양병원)").Index).Value = nlR.subR(23).bonKumak
            .Cells(CInt(Row), .Columns("포괄수가진료비").Index).Value = nlR.subR(24).bonKumak
            .Cells(CInt(Row), .Columns("기타").Index).Value = nlR.subR(25).bonKumak

            ' The columns with suffix "2" take the chungKumak field of the same subR entries as
            ' the first group, in the same order.
            .Cells(CInt(Row), .Columns("진찰료2").Index).Value = nlR.subR(1).chungKumak
            .Cells(CInt(Row), .Columns("입원료2").Index).Value = nlR.subR(2).chungKumak
            .Cells(CInt(Row), .Columns("식대2").Index).Value = nlR.subR(3).chungKumak
            .Cells(CInt(Row), .Columns("투약및조제료2").Index).Value = nlR.subR(4).chungKumak
            .Cells(CInt(Row), .Columns("주사료2").Index).Value = nlR.subR(5).chungKumak
            .Cells(CInt(Row), .Columns("마취료2").Index).Value = nlR.subR(6).chungKumak
            .Cells(CInt(Row), .Columns("처치및수술료2").Index).Value = nlR.subR(7).chungKumak
            .Cells(CInt(Row), .Columns("검사료2").Index).Value = nlR.subR(8).chungKumak
            .Cells(CInt(Row), .Columns("영상진단료2").Index).Value = nlR.subR(9).chungKumak
            .Cells(CInt(Row), .Columns("방사선치료료2").Index).Value = nlR.subR(10).chungKumak
            .Cells(CInt(Row), .Columns("치료재료대2").Index).Value = nlR.subR(11).chungKumak
            .Cells(CInt(Row), .Columns("재활및물리치료료2").Index).Value = nlR.subR(12).chungKumak
            .Cells(CInt(Row), .Columns("정신요법료2").Index).Value = nlR.subR(13).chungKumak
            .Cells(CInt(Row), .Columns("전혈및혈액성분제제료2").Index).Value = nlR.subR(14).chungKumak
            .Cells(CInt(Row), .Columns("CT진단료2").Index).Value = nlR.subR(15).chungKumak
            .Cells(CInt(Row), .Columns("MRI진단료2").Index).Value = nlR.subR(16).chungKumak
            .Cells(CInt(Row), .Columns("PET진단료2").Index).Value = nlR.subR(17).chungKumak
            .Cells(CInt(Row), .Columns("초음파진단료2").Index).Value = nlR.subR(18).chungKumak
            .Cells(CInt(Row), .Columns("보철교정료2").Index).Value = nlR.subR(19).chungKumak
            .Cells(CInt(Row), .Columns("선별급여2").Index).Value = nlR.subR(21).chungKumak
            .Cells(CInt(Row), .Columns("65세이상등정액2").Index).Value = nlR.subR(22).chungKumak
            .Cells(CInt(Row), .Columns("정액수가(요양병원)2").Index).Value = nlR.subR(23).chungKumak
            .Cells(CInt(Row), .Columns("포괄수가진료비2").Index).Value = nlR.subR(24).chungKumak
            .Cells(CInt(Row), .Columns("기타2").Index).Value = nlR.subR(25).chungKumak

            ' The columns with suffix "3" take allKumak. This group also skips subR entry 21, so
            ' no "선별급여3" cell is written.
            .Cells(CInt(Row), .Columns("진찰료3").Index).Value = nlR.subR(1).allKumak
            .Cells(CInt(Row), .Columns("입원료3").Index).Value = nlR.subR(2).allKumak
            .Cells(CInt(Row), .Columns("식대3").Index).Value = nlR.subR(3).allKumak
            .Cells(CInt(Row), .Columns("투약및조제료3").Index).Value = nlR.subR(4).allKumak
            .Cells(CInt(Row), .Columns("주사료3").Index).Value = nlR.subR(5).allKumak
            .Cells(CInt(Row), .Columns("마취료3").Index).Value = nlR.subR(6).allKumak
            .Cells(CInt(Row), .Columns("처치및수술료3").Index).Value = nlR.subR(7).allKumak
            .Cells(CInt(Row), .Columns("검사료3").Index).Value = nlR.subR(8).allKumak
            .Cells(CInt(Row), .Columns("영상진단료3").Index).Value = nlR.subR(9).allKumak
            .Cells(CInt(Row), .Columns("방사선치료료3").Index).Value = nlR.subR(10).allKumak
            .Cells(CInt(Row), .Columns("치료재료대3").Index).Value = nlR.subR(11).allKumak
            .Cells(CInt(Row), .Columns("재활및물리치료료3").Index).Value = nlR.subR(12).allKumak
            .Cells(CInt(Row), .Columns("정신요법료3").Index).Value = nlR.subR(13).allKumak
            .Cells(CInt(Row), .Columns("전혈및혈액성분제제료3").Index).Value = nlR.subR(14).allKumak
            .Cells(CInt(Row), .Columns("CT진단료3").Index).Value = nlR.subR(15).allKumak
            .Cells(CInt(Row), .Columns("MRI진단료3").Index).Value = nlR.subR(16).allKumak
            .Cells(CInt(Row), .Columns("PET진단료3").Index).Value = nlR.subR(17).allKumak
            .Cells(CInt(Row), .Columns("초음파진단료3").Index).Value = nlR.subR(18).allKumak
            .Cells(CInt(Row), .Columns("보철교정료3").Index).Value = nlR.subR(19).allKumak
            .Cells(CInt(Row), .Columns("65세이상등정액3").Index).Value = nlR.subR(22).allKumak
            .Cells(CInt(Row), .Columns("정액수가(요양병원)3").Index).Value = nlR.subR(23).allKumak
            .Cells(CInt(Row), .Columns("포괄수가진료비3").Index).Value = nlR.subR(24).allKumak
            .Cells(CInt(Row), .Columns("기타3").Index).Value = nlR.subR(25).allKumak

            ' The columns with suffix "4" take bigupKumak. This group uses entries 1 to 20 and 25;
            ' it is the only group that writes entry 20 and it leaves out entries 21 to 24.
            .Cells(CInt(Row), .Columns("진찰료4").Index).Value = nlR.subR(1).bigupKumak
            .Cells(CInt(Row), .Columns("입원료4").Index).Value = nlR.subR(2).bigupKumak
            .Cells(CInt(Row), .Columns("식대4").Index).Value = nlR.subR(3).bigupKumak
            .Cells(CInt(Row), .Columns("투약및조제료4").Index).Value = nlR.subR(4).bigupKumak
            .Cells(CInt(Row), .Columns("주사료4").Index).Value = nlR.subR(5).bigupKumak
            .Cells(CInt(Row), .Columns("마취료4").Index).Value = nlR.subR(6).bigupKumak
            .Cells(CInt(Row), .Columns("처치및수술료4").Index).Value = nlR.subR(7).bigupKumak
            .Cells(CInt(Row), .Columns("검사료4").Index).Value = nlR.subR(8).bigupKumak
            .Cells(CInt(Row), .Columns("영상진단료4").Index).Value = nlR.subR(9).bigupKumak
            .Cells(CInt(Row), .Columns("방사선치료료4").Index).Value = nlR.subR(10).bigupKumak
            .Cells(CInt(Row), .Columns("치료재료대4").Index).Value = nlR.subR(11).bigupKumak
            .Cells(CInt(Row), .Columns("재활및물리치료료4").Index).Value = nlR.subR(12).bigupKumak
            .Cells(CInt(Row), .Columns("정신요법료4").Index).Value = nlR.subR(13).bigupKumak
            .Cells(CInt(Row), .Columns("전혈및혈액성분제제료4").Index).Value = nlR.subR(14).bigupKumak
            .Cells(CInt(Row), .Columns("CT진단료4").Index).Value = nlR.subR(15).bigupKumak
            .Cells(CInt(Row), .Columns("MRI진단료4").Index).Value = nlR.subR(16).bigupKumak
            .Cells(CInt(Row), .Columns("PET진단료4").Index).Value = nlR.subR(17).bigupKumak
            .Cells(CInt(Row), .Columns("초음파진단료4").Index).Value = nlR.subR(18).bigupKumak
            .Cells(CInt(Row), .Columns("보철교정료4").Index).Value = nlR.subR(19).bigupKumak
            .Cells(CInt(Row), .Columns("선택진료료4").Index).Value = nlR.subR(20).bigupKumak
            .Cells(CInt(Row), .Columns("기타4").Index).Value = nlR.subR(25).bigupKumak

            ' subR entry 26 holds the row totals. Its four amount fields go to the four total
            ' columns in the same field order as the four groups above: bonKumak, chungKumak,
            ' allKumak, bigupKumak.
            .Cells(CInt(Row), .Columns("본인부담금").Index).Value = nlR.subR(26).bonKumak
            .Cells(CInt(Row), .Columns("공단부담금").Index).Value = nlR.subR(26).chungKumak
            .Cells(CInt(Row), .Columns("전액본인부담").Index).Value = nlR.subR(26).allKumak
            .Cells(CInt(Row), .Columns("비급여").Index).Value = nlR.subR(26).bigupKumak

            .Cells(CInt(Row), .Columns("진료비총액").Index).Value = nlR.ChongKumak
            .Cells(CInt(Row), .Columns("상한액초과금").Index).Value = nlR.sangKumak
            ' This call must come after every cell above has been written, because it reads the
            ' row back from the grid rather than from nlR. The range 0 to 113 is given by column
            ' index rather than by name, so inserting or reordering columns changes which cells
            ' end up in the text.
            Dim xls As String = spreadToText(sprNhicList, 0, Row, 0, 113)
            .Cells(CInt(Row), .Columns("Text").Index).Value = xls
        End With
    End Sub

    ''' <summary>
    ''' Joins the cells of one row from Col1 to Col2 into one string with "|" between fields. sprObj
    ''' and the sheet are typed as Object, so every member call here is resolved late, at run time.
    ''' Any "|" inside a cell is removed so that the delimiter stays unambiguous.
    ''' </summary>
    Private Function spreadToText(sprObj As Object, nSheet As Integer, Row As Long, Col1 As Long, Col2 As Long) As String
        Dim ret As String
        Dim sheetObj As Object = sprObj.Sheets(nSheet)

        Dim i As Long

        Dim jCol As Integer = 0
        ret = ""
        ' Looks up the index of the resident-number column once. Inside the loop, that column
        ' contributes its Tag instead of its Value.
        jCol = sheetObj.Columns("주민번호").Index
        For i = Col1 To Col2
            ' The Tag substitution happens only when the resident-number column index is greater
            ' than 0. If that column were at index 0, its Value would be used like any other
            ' cell's.
            If jCol > 0 And i = jCol Then
                ' A separator is added only after ret already holds non-blank text. Leading empty
                ' cells therefore produce no leading delimiters: cells "", "", "A", "B" give "A|B"
                ' rather than "||A|B". Once any text is present, later empty cells do keep their
                ' place, as in "A||B".
                If Trim(ret) = "" Then
                    With sheetObj.Cells(Row, i)
                        ' When the Tag is the first non-blank field, it starts the string without
                        ' a leading separator, and any "|" inside it is stripped.
                        ret = Replace(CStr(.Tag), "|", "")
                    End With
                Else
                    With sheetObj.Cells(Row, i)
                        ' Otherwise the Tag is appended after a "|" separator, with its own "|"
                        ' characters removed.
                        ret = ret & "|" & Replace(CStr(.Tag), "|", "")
                    End With
                End If
            Else
                If Trim(ret) = "" Then
                    With sheetObj.Cells(Row, i)
                        ' This branch follows the same first-field rule as the Tag branch, but
                        ' reads the cell's Value.
                        ret = Replace(CStr(.Value), "|", "")
                    End With
                Else
                    With sheetObj.Cells(Row, i)
                        ret = ret & "|" & Replace(CStr(.Value), "|", "")
                    End With
                End If
            End If
        Next
        ' Only the local reference to the sheet is released here. The control and its sheet are
        ' not affected.
        sheetObj = Nothing
        ' The result is returned by assigning to the function name. If every cell in the range is
        ' blank, the result is an empty or blank string.
        spreadToText = ret
    End Function
End Class
