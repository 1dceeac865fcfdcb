Imports System.Runtime.CompilerServices

Namespace ConvenientLib.Common.Sqls

    Public Class DataReaderEx
        ''' <summary>Sets each property of target from the reader's current row: the column of the property's name,
        ''' or of it with a table prefix and underscores (hdb_only_day → Onlyday). NULL leaves the property as it is.</summary>
        Public Shared Sub SetProperties(Of T)(target As T, dr As IDataReader)
            For i = 0 To dr.FieldCount - 1
                Dim p = pelnodexModCommon.modCommon.ColumnProperty(target.GetType(), dr.GetName(i))
                If p Is Nothing OrElse Not p.CanWrite OrElse dr.IsDBNull(i) Then Continue For
                Dim v = dr.GetValue(i)
                Dim pt = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
                p.SetValue(target, If(pt.IsInstanceOfType(v), v, Convert.ChangeType(v, pt)))
            Next
        End Sub
    End Class

End Namespace

Namespace ConvenientLib.Extensions

    Public Module DataReaderEx
        ''' <summary>dr.SetProperties(target): Common.Sqls.DataReaderEx.SetProperties as an extension of the reader.</summary>
        <Extension>
        Public Sub SetProperties(Of T)(dr As IDataReader, target As T)
            ConvenientLib.Common.Sqls.DataReaderEx.SetProperties(target, dr)
        End Sub
    End Module

End Namespace
