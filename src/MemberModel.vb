' Holds one member row as six strings. The parameterless constructor empties them all, and the
' reader constructor fills them through DataReaderEx.SetProperties.
Imports ConvenientLib.Common.Sqls

Public Class MemberModel
    Public Property ID As String

    Public Property Name As String

    Public Property Bu As String

    Public Property Buname As String

    Public Property Jinchal As String

    Public Property Jungji As String

    Public Sub New()
        Clear()
    End Sub

    Private Sub Clear()
        ID = ""
        Name = ""
        Bu = ""
        Buname = ""
        Jinchal = ""
        Jungji = ""
    End Sub

    Public Sub New(dr As IDataReader)
        DataReaderEx.SetProperties(Of MemberModel)(Me, dr)
    End Sub
End Class
