Namespace pelnodexModCommon

    ''' <summary>One text of a custom name-band or label layout: where it prints (mm), its size, whether it prints as a
    ''' barcode and whether the user edited it.</summary>
    Public Class CustomNamePrintModel
        Public text As String = ""
        Public xValue As Single
        Public yValue As Single
        Public fontSize As Single
        Public barCode As Boolean
        Public hasEdit As Boolean
    End Class

End Namespace
