Namespace pelnodexModels

    ''' <summary>
    ''' The print layout of one kind of prescription barcode label: lines per label, font size,
    ''' line spacing, the left positions of the medicine and usage text, and the name width.
    ''' </summary>
    Public Class BarcodeCustomSettings
        Public Property BarcodeType As BarcodeType
        Public Property LineCount As Integer
        Public Property FontSize As Single
        Public Property YTerm As Single
        Public Property ToyakX As Single
        Public Property YongbupX As Single
        Public Property MyungWidth As Integer
    End Class

End Namespace
