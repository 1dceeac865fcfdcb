' Copies barcode print settings between the first sheet of a spreadsheet grid and
' BaseListData.처방바코드, with one grid column for each barcode type. Load_Data fetches each type's
' settings and writes six values into that type's column. Save_Data reads the same six rows back
' and saves one settings object per type. Both methods walk the same fixed list of three types,
' and each type name must match a column name in the sheet.
#Region "Imports"
Imports pelnodexModels
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports FarPoint.Win.Spread
#End Region

Public Class UserMS_처방바코드
    Implements IMasterSetting

    Private ReadOnly Property Sv() As SheetView
        Get
            Return sprBarCustom.Sheets(0)
        End Get
    End Property
    ''' <summary>
    ''' A new list is built on each access, and its order sets the order in which the types are
    ''' loaded and saved.
    ''' </summary>
    Private ReadOnly Property BarcodeTypes As List(Of BarcodeType)
        Get
            Return New List(Of BarcodeType) From {BarcodeType.Mix, BarcodeType.투약, BarcodeType.주사}
        End Get
    End Property

    Private Sub SetBarCustomSettings(customSettings As BarcodeCustomSettings)
        Dim col = Sv.Columns(customSettings.BarcodeType.ToString).Index

        ' These row labels must match the ones Save_Data reads, so that loading and then saving
        ' writes back the same values.
        CellX(Sv, "출력줄수", col).Value = customSettings.LineCount
        CellX(Sv, "글씨크기", col).Value = customSettings.FontSize
        CellX(Sv, "상하간격", col).Value = customSettings.YTerm
        CellX(Sv, "투약좌우위치", col).Value = customSettings.ToyakX
        CellX(Sv, "용법좌우위치", col).Value = customSettings.YongbupX
        CellX(Sv, "명칭길이", col).Value = customSettings.MyungWidth

    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        For Each bcType In BarcodeTypes
            Dim customSettings = BaseListData.처방바코드.GetSettings(bcType)
            SetBarCustomSettings(customSettings)
        Next

    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        For Each bcType In BarcodeTypes
            Dim col = Sv.Columns(bcType.ToString).Index

            Dim settings = New BarcodeCustomSettings With {
                    .BarcodeType = bcType,
                    .LineCount = CellX(Sv, "출력줄수", col).Value,
                    .FontSize = CellX(Sv, "글씨크기", col).Value,
                    .YTerm = CellX(Sv, "상하간격", col).Value,
                    .ToyakX = CellX(Sv, "투약좌우위치", col).Value,
                    .YongbupX = CellX(Sv, "용법좌우위치", col).Value,
                    .MyungWidth = CellX(Sv, "명칭길이", col).Value
                }

            BaseListData.처방바코드.SaveSettings(settings)
        Next
    End Sub

End Class
