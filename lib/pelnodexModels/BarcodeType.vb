Namespace pelnodexModels

    ''' <summary>
    ''' The kinds of prescription barcode label. Each name is also the Tag of its column on the
    ''' barcode settings sheet and the code of its baselist row.
    ''' </summary>
    Public Enum BarcodeType
        Mix
        투약
        주사
    End Enum

End Namespace
