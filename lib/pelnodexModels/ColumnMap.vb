Imports System.Reflection
Imports Dapper

Namespace pelnodexModels

    ''' <summary>
    ''' Lets Dapper fill the models from their tables' columns. The tables prefix every column with
    ''' the table's short name (doctor_name, hdl_lab_satisfy, bl_logdatetime), while the models
    ''' name the property after the rest (Name, Labsatisfy, LogDateTime). A column whose whole name
    ''' is a property (an alias such as ktcode) goes there first; otherwise the prefix up to the
    ''' first "_" is dropped, the other underscores are removed, and the property of that name is
    ''' filled, case not counting. Columns that match no property are left out.
    ''' </summary>
    Public NotInheritable Class ColumnMap

        Private Shared _registered As Boolean
        Private Shared ReadOnly _lock As New Object

        ''' <summary>
        ''' Sets the map on every model class of pelnodexModels. It must run before the models are
        ''' first queried (the query wrappers call it); later calls do nothing.
        ''' </summary>
        Public Shared Sub Register()
            SyncLock _lock
                If _registered Then Exit Sub
                For Each t In GetType(ColumnMap).Assembly.GetTypes()
                    If t.IsClass AndAlso t.IsPublic AndAlso t.Namespace IsNot Nothing AndAlso t.Namespace.StartsWith("pelnodexModels.") Then
                        SqlMapper.SetTypeMap(t, New CustomPropertyTypeMap(t, AddressOf FindProperty))
                    End If
                Next
                _registered = True
            End SyncLock
        End Sub

        ''' <summary>The property that receives the column, or Nothing.</summary>
        Public Shared Function FindProperty(t As Type, column As String) As PropertyInfo
            Dim props = t.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            Dim p = props.FirstOrDefault(Function(x) String.Equals(x.Name, column, StringComparison.OrdinalIgnoreCase))
            If p IsNot Nothing Then Return p

            Dim i = column.IndexOf("_"c)
            Dim bare = If(i >= 0, column.Substring(i + 1), column).Replace("_", "")
            Return props.FirstOrDefault(Function(x) String.Equals(x.Name, bare, StringComparison.OrdinalIgnoreCase))
        End Function

    End Class

End Namespace
