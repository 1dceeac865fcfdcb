Imports ConvenientLib.Common.Sqls

''' <summary>
''' One log row; Blob is the only raw-byte field and auto the only integer, and every other value is
''' kept as text.
''' </summary>
Public Class BaselistlogModel
    Public Property auto As Integer
    Public Property Logdatetime As String
    Public Property Loggubun As String
    Public Property Loguser As String
    Public Property Logcomputer As String
    Public Property Logsign As String
    Public Property Logtext As String
    Public Property Gubun As String
    Public Property Code As String
    Public Property Myung As String
    Public Property User As String
    Public Property Etc1 As String
    Public Property Etc2 As String
    Public Property Etc3 As String
    Public Property Etc4 As String
    Public Property Etc5 As String
    Public Property Encdata As String
    Public Property Blob As Byte()

    ''' <summary>
    ''' No property is set here. DataReaderEx.SetProperties fills the instance from the reader, so
    ''' the rules for matching columns to properties come from that helper.
    ''' </summary>
    Public Sub New(dr As IDataReader)
        DataReaderEx.SetProperties(Me, dr)
    End Sub
End Class
