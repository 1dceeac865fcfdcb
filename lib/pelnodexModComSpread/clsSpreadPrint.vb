Imports FarPoint.Win.Spread
Imports pelnodexModCommon

Namespace pelnodexModComSpread

    ''' <summary>Printing a grid's sheet as a titled list.</summary>
    Public Class clsSpreadPrint

        ''' <summary>
        ''' Prints the sheet with the title centred on top and, on the line below, subTitle on the
        ''' left, centerText in the middle and pageText (header codes: /p page, /pc page count) on
        ''' the right; the sheet is scaled to one page across. showGrid, the two header choices
        ''' and preview go to the sheet's PrintInfo.
        ''' </summary>
        Public Shared Sub SpreadEasyPrint(spr As FpSpread, sheetIndex As Integer, title As String, subTitle As String, centerText As String, pageText As String,
                                          showGrid As Boolean, showColumnHeader As PrintHeader, showRowHeader As PrintHeader, preview As Boolean)
            Dim info = spr.Sheets(sheetIndex).PrintInfo
            info.Header = "/c/fz""14""/fb1" & title & "/fb0/fz""9""/n/n/l" & subTitle & "/c" & centerText & "/r" & pageText
            info.ShowGrid = showGrid
            info.ShowColumnHeader = showColumnHeader
            info.ShowRowHeader = showRowHeader
            info.ShowBorder = True
            info.Preview = preview
            info.Margin.Left = 30
            info.Margin.Right = 30
            info.Margin.Top = 40
            info.Margin.Bottom = 30
            info.Centering = Centering.Horizontal
            Dim rules As New SmartPrintRulesCollection From {New LandscapeRule(ResetOption.None), New ScaleRule(ResetOption.All, 1, 0.3, 0.01)}
            info.SmartPrintRules = rules
            info.SmartPrintPagesWide = 1
            info.SmartPrintPagesTall = 1000
            info.UseSmartPrint = True
            spr.SafePrint(sheetIndex)
        End Sub

    End Class

End Namespace
