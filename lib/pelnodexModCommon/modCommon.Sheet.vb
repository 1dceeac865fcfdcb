Imports System.Runtime.CompilerServices

Namespace pelnodexModCommon

    ' Settings pages fill and read one-column sheets (FarPoint SheetView, reached late-bound) with these;
    ' the survey screens print their grids with SafePrint.
    Partial Public Module modCommon

        ''' <summary>Clears the values of the first column of the sheet.</summary>
        Public Sub SpreadClear(sv As Object)
            sv.ClearRange(0, 0, sv.RowCount - 1, 1, True)
        End Sub

        ''' <summary>Writes the values into column 0 from row 0, in key order.</summary>
        Public Sub ListLoad_Spread_FromDic(sv As Object, dic As Dictionary(Of Integer, String))
            Dim row = 0
            For Each kv In dic.OrderBy(Function(x) x.Key)
                sv.Cells(row, 0).Value = kv.Value
                row += 1
            Next
        End Sub

        ''' <summary>The non-blank cells of column 0, numbered from 1 (SEQ) in row order.</summary>
        Public Function CellToList(sv As Object) As List(Of (SEQ As Integer, Myung As String))
            Dim list As New List(Of (SEQ As Integer, Myung As String))
            For row As Integer = 0 To sv.RowCount - 1
                Dim myung As String = Trim(sv.Cells(row, 0).Value & "")
                If myung <> "" Then list.Add((list.Count + 1, myung))
            Next
            Return list
        End Function

        ''' <summary>The trimmed cells of column col, one per row (blank rows as "").</summary>
        Public Function CellStringToList2(sv As Object, Optional col As Integer = 0) As List(Of String)
            Dim list As New List(Of String)
            For row As Integer = 0 To sv.RowCount - 1
                list.Add(Trim(sv.Cells(row, col).Value & ""))
            Next
            Return list
        End Function

        ''' <summary>Prints the sheet as its PrintInfo says; a printer error is shown, not thrown.</summary>
        <Extension>
        Public Sub SafePrint(spr As FarPoint.Win.Spread.FpSpread, sheetIndex As Integer)
            Try
                spr.PrintSheet(sheetIndex)
            Catch ex As Exception
                Msg("출력하지 못했습니다." & vbCrLf & ex.Message, MessageBoxButtons.OK, 3, "출력")
            End Try
        End Sub

        ''' <summary>SafePrint of the sheet of printSpread.</summary>
        <Extension>
        Public Sub SafePrint(spr As FarPoint.Win.Spread.FpSpread, printSpread As FarPoint.Win.Spread.FpSpread, sheetIndex As Integer)
            SafePrint(printSpread, sheetIndex)
        End Sub

    End Module

End Namespace
