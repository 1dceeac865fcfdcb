Imports ConvenientLib.Common.Sqls
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports pelnodexModels.Cs2002log
Imports System.Linq
Imports pelnodexModCommon.modCommon

''' <summary>
''' Reads baselistlog rows whose log time lies between two given bounds and returns them newest
''' first.
''' </summary>
Public Class BaselistlogRepository

    'Many
    Public Shared Function FindByLogs(symd As String, eymd As String) As List(Of Baselistlog)
        ' BETWEEN includes both ends, so rows stamped exactly at symd or eymd are returned.
        Const q = "
    SELECT * FROM cs2002log.baselistlog 
    WHERE bl_logdatetime BETWEEN @Symd AND @Eymd
    ORDER BY bl_logdatetime DESC"

        ' The anonymous object's symd and eymd fill the @Symd and @Eymd placeholders.
        Return DpQuery(Of Baselistlog)(myCon, q, New With {.symd = symd, .eymd = eymd}, "cs2002").ToList
    End Function
End Class
