Namespace pelnodexModCommon

    ''' <summary>Images kept per computer in baselist (bl_blob of the row (setting, this computer)).</summary>
    Public Class SettingsBytes
        ''' <summary>The HIRA certificate image of this computer; Nothing deletes it.</summary>
        Public Shared Property Hira공인인증이미지 As Byte()
            Get
                Dim dt = clsBaseList.Get_DataTable("Hira공인인증이미지", COMNAME, "bl_blob")
                If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return Nothing
                Return CType(dt.Rows(0)(0), Byte())
            End Get
            Set(value As Byte())
                If value Is Nothing Then
                    clsBaseList.Delete("Hira공인인증이미지", COMNAME)
                Else
                    clsBaseList.Replace("Hira공인인증이미지", COMNAME, blob:=value)
                End If
            End Set
        End Property
    End Class

    ''' <summary>The per-business setup values (saupsetup), read into WKSREC.</summary>
    Public Class clsSaupSetup
        ''' <summary>Stores the value of code for business saup ("01") and sets it in WKSREC.</summary>
        Public Shared Sub Update(saup As String, code As String, value As String)
            My_EXECUTE(myCon, "REPLACE INTO saupsetup (ss_saup, ss_code, ss_value) VALUES ('" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Format(Val(saup), "00")) & "', '" &
                       MySql.Data.MySqlClient.MySqlHelper.EscapeString(code) & "', '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(value, "")) & "')", WSREC.DBDir)
            Dim fieldName As String = Nothing
            If pelnodexVarSetup.clsVarSetup.wksRecord.SetupCodes.TryGetValue(code, fieldName) Then
                GetType(pelnodexVarSetup.clsVarSetup.wksRecord).GetField(fieldName).SetValue(WKSREC(CInt(Val(saup))), If(value, ""))
            End If
        End Sub
    End Class

    ''' <summary>Calendar helpers.</summary>
    Public Class DateUtils
        ''' <summary>The first day of each month from the month of fromDate to the month of toDate.</summary>
        Public Shared Iterator Function LoopMonthRange(fromDate As Date, toDate As Date) As IEnumerable(Of Date)
            Dim d = New Date(fromDate.Year, fromDate.Month, 1)
            While d <= toDate
                Yield d
                d = d.AddMonths(1)
            End While
        End Function
    End Class

    ''' <summary>Tables of the server (one shared instance).</summary>
    Public Class TableManagement
        Public Shared ReadOnly Property Instance As New TableManagement
        Public Function Exists(dbName As String, tableName As String) As Boolean
            Return TableExists(dbName, tableName)
        End Function
    End Class

    Public Class clsCommon
        ''' <summary>"Y" when ymd (yyyyMMdd) is a public holiday: a Sunday or a day of the holiday table gonghyu.</summary>
        Public Shared Function GonghyuCheck(ymd As String) As String
            Dim d = getDate(ymd)
            If d <> Nothing AndAlso d.DayOfWeek = DayOfWeek.Sunday Then Return "Y"
            Return If(DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM gonghyu WHERE gh_ymd = @ymd", New With {ymd}, WSREC.DBDir) > 0, "Y", "N")
        End Function
    End Class

    Public Class clsCalcModule
        ''' <summary>The part of month ym inside the period symd–eymd: its first (fymd) and last (lymd) day.</summary>
        Public Shared Sub monthTermSeek(ym As String, symd As String, eymd As String, ByRef fymd As String, ByRef lymd As String)
            ym = Trim(ym)
            fymd = If(ym = Left(symd, 6), symd, ym & "01")
            lymd = If(ym = Left(eymd, 6), eymd, ym & NalsuGaesan2(CInt(Left(ym, 4)), CInt(Mid(ym, 5, 2))))
        End Sub

        ''' <summary>The point unit price (won per point) for the business on ymd: the latest row of jumdanga in
        ''' effect for the business (or all businesses, saup ''), the type (or all) and western/oriental side.</summary>
        Public Shared Function getJumdanga(saup As String, ymd As String, yuhyung As String, kind As Integer, hanbang As Boolean) As Double
            Return DpQueryFirst(Of Double)(myCon, "SELECT jd_danga FROM jumdanga WHERE jd_saup IN (@saup, '') AND jd_yuhyung IN (@yuhyung, '')
                AND jd_hanbang = @han AND jd_ymd <= @ymd ORDER BY jd_ymd DESC, jd_saup DESC, jd_yuhyung DESC LIMIT 1",
                New With {.saup = Format(Val(saup), "00"), yuhyung, .han = If(hanbang, "1", "0"), ymd}, WSREC.DBDir)
        End Function
    End Class

End Namespace
