Imports System.Runtime.CompilerServices

Namespace pelnodexModCommon

    ' The survey screens print their grids with SafePrint.
    Partial Public Module modCommon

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
