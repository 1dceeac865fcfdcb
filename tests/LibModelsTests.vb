Imports Dapper
Imports Xunit

''' <summary>The library's models, calculation records and grid helpers.</summary>
Public Class LibModelsTests

    ''' <summary>A DataTable with the given columns and one row of values, read as Dapper reads a query.</summary>
    Private Shared Function Rows(columns As String(), values As Object()) As IDataReader
        Dim dt As New DataTable
        For i = 0 To columns.Length - 1
            dt.Columns.Add(columns(i), values(i).GetType())
        Next
        dt.Rows.Add(values)
        Return dt.CreateDataReader()
    End Function

    <Fact>
    Public Sub ModelIsFilledFromItsTablesPrefixedColumns()
        pelnodexModels.ColumnMap.Register()

        Dim doc = Rows({"doctor_code", "doctor_name", "doctor_meonheo", "doctor_etc14"}, {"D01", "김의사", "12345", "1"}).Parse(Of pelnodexModels.Cs2002.Doctor)().Single()
        Assert.Equal("D01", doc.Code)
        Assert.Equal("김의사", doc.Name)
        Assert.Equal("12345", doc.Meonheo)
        Assert.Equal("1", doc.Etc14)

        Dim hdl = Rows({"hdl_count", "hdl_lab_satisfy", "hdl_hb_satisfy"}, {12, 1.0, "1"}).Parse(Of pelnodexModels.Cs2002.Hemodialysislist)().Single()
        Assert.Equal(12, hdl.Count)
        Assert.Equal("1", hdl.Hbsatisfy)
        Assert.Equal(1.0, hdl.Labsatisfy)

        Dim log = Rows({"bl_logdatetime", "bl_loggubun", "bl_myung"}, {"2026-12-15 10:00:00", "U", "값"}).Parse(Of pelnodexModels.Cs2002log.Baselistlog)().Single()
        Assert.Equal("2026-12-15 10:00:00", log.LogDateTime)
        Assert.Equal("U", log.LogGubun)
        Assert.Equal("값", log.Myung)
    End Sub

End Class
