Imports pelnodexModCommon.modCommon
Imports Xunit

''' <summary>The library's models, calculation records and grid helpers.</summary>
Public Class LibModelsTests

    <Fact>
    Public Sub ModelIsFilledFromItsTablesPrefixedColumns()
        DbConLoad(True)

        Dim doc = DpQuery(Of pelnodexModels.Cs2002.Doctor)(myCon, "SELECT @code AS doctor_code, '김의사' AS doctor_name, '12345' AS doctor_meonheo, '1' AS doctor_etc14", New With {.code = "D01"}, "cs2002").Single()
        Assert.Equal("D01", doc.Code)
        Assert.Equal("김의사", doc.Name)
        Assert.Equal("12345", doc.Meonheo)
        Assert.Equal("1", doc.Etc14)

        Dim hdl = DpQueryFirst(Of pelnodexModels.Cs2002.Hemodialysislist)(myCon, "SELECT 12 AS hdl_count, 1.0E0 AS hdl_lab_satisfy, '1' AS hdl_hb_satisfy", Nothing, "cs2002")
        Assert.Equal(12, hdl.Count)
        Assert.Equal(1.0, hdl.Labsatisfy)
        Assert.Equal("1", hdl.Hbsatisfy)

        Dim log = DpQuery(Of pelnodexModels.Cs2002log.Baselistlog)(myCon, "SELECT '2026-12-15 10:00:00' AS bl_logdatetime, 'U' AS bl_loggubun, '값' AS bl_myung", Nothing, "cs2002").Single()
        Assert.Equal("2026-12-15 10:00:00", log.LogDateTime)
        Assert.Equal("U", log.LogGubun)
        Assert.Equal("값", log.Myung)
    End Sub

End Class
