Imports System.Runtime.CompilerServices

Namespace pelnodexModCommon

    Public Module StringExtensions
        ''' <summary>A yyyyMMdd date as short date text (Date.ToShortDateString); other text as it is.</summary>
        <Extension>
        Public Function ToShortDateString(ymd As String) As String
            Dim d = getDate(ymd)
            Return If(d = Nothing, If(ymd, ""), d.ToShortDateString())
        End Function
    End Module

End Namespace
