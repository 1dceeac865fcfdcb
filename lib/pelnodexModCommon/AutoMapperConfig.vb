Imports AutoMapper

Namespace pelnodexModCommon

    ''' <summary>Object-to-object copies by member name (AutoMapper), one map per pair of types made on first use.</summary>
    Public Class AutoMapperConfig
        Private Shared ReadOnly mappers As New Dictionary(Of Tuple(Of Type, Type), IMapper)

        Private Shared Function MapperOf(src As Type, dst As Type) As IMapper
            SyncLock mappers
                Dim key = Tuple.Create(src, dst)
                Dim m As IMapper = Nothing
                If Not mappers.TryGetValue(key, m) Then
                    m = New MapperConfiguration(Sub(cfg)
                                                    cfg.ShouldMapField = Function(f) True
                                                    cfg.CreateMap(src, dst)
                                                End Sub).CreateMapper()
                    mappers(key) = m
                End If
                Return m
            End SyncLock
        End Function

        ''' <summary>Each item copied into a new TDst (members matched by name, case ignored).</summary>
        Public Shared Function MapEnumerable(Of TSrc, TDst)(items As IEnumerable(Of TSrc)) As List(Of TDst)
            Return MapperOf(GetType(TSrc), GetType(TDst)).Map(Of List(Of TDst))(items)
        End Function
    End Class

End Namespace
