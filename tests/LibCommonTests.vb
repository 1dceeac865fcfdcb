Imports pelnodexModCommon
Imports Xunit

''' <summary>The rules the jobs rest on: queries in the named database, quoted parameters, transactions,
''' monthly tables from templates, encrypted resident numbers and the baselist settings.</summary>
Public Class LibCommonTests

    ''' <summary>
    ''' xUnit runs the constructor before every test; the scratch table uses InnoDB because MySQL's
    ''' MyISAM tables cannot roll back, which the transaction test depends on.
    ''' </summary>
    Public Sub New()
        DbConLoad()
        My_EXECUTE(myCon, "CREATE TABLE IF NOT EXISTS libc_t (id int AUTO_INCREMENT PRIMARY KEY, v varchar(100)) ENGINE=InnoDB", "test")
    End Sub

    <Fact>
    Public Sub QueryRunsInTheNamedDatabaseAndExecuteReturnsTheNewId()
        Dim newId As Double
        ' The last argument receives the auto id of the inserted row.
        My_EXECUTE(myCon, "INSERT INTO libc_t (v) VALUES ('named')", "test", newId)
        Assert.True(newId > 0)
        Assert.Equal("named", My_SELECT(myCon, "SELECT v FROM libc_t WHERE id = " & newId, "test").Rows(0)(0))
        ' The same connection answers in another database when a different name is passed.
        Assert.Equal("ADMINISTRATOR", My_SELECT(myCon, "SELECT user_id FROM member WHERE user_id = 'ADMINISTRATOR'", "cs2002").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ParametersCarryQuotes()
        ' The value mixes a single quote, double quotes, a backslash before a quote and a comment
        ' marker; passed as @v, it must come back unchanged.
        Dim v = "O'Brien ""x"" \' --"
        Dim newId As Double
        My_EXECUTE(myCon, "INSERT INTO libc_t (v) VALUES ('')", "test", newId)
        DpQuery(Of Integer)(myCon, "UPDATE libc_t SET v = @v WHERE id = @id", New With {v, .id = newId}, "test").ToList()
        Assert.Equal(v, DpQueryFirst(Of String)(myCon, "SELECT v FROM libc_t WHERE id = @id", New With {.id = newId}, "test"))
    End Sub

    <Fact>
    Public Sub TransactionRollsBackOnAThrow()
        ' A new GUID in the mark keeps rows left by earlier runs out of the counts.
        Dim mark = "rollback-" & Guid.NewGuid().ToString("N")
        ' The exception has to come out of Transaction, and the insert made inside it must be
        ' undone, so the count is 0.
        Assert.Throws(Of InvalidOperationException)(Sub() Transaction(myCon, Sub()
                                                                                   My_EXECUTE(myCon, "INSERT INTO libc_t (v) VALUES ('" & mark & "')", "test")
                                                                                   Throw New InvalidOperationException()
                                                                               End Sub, False))
        Assert.Equal(0, DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM libc_t WHERE v = @mark", New With {mark}, "test"))
        ' Without a throw, Transaction returns True and the insert stays.
        Assert.True(Transaction(myCon, Sub() My_EXECUTE(myCon, "INSERT INTO libc_t (v) VALUES ('" & mark & "')", "test"), False))
        Assert.Equal(1, DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM libc_t WHERE v = @mark", New With {mark}, "test"))
    End Sub

    <Fact>
    Public Sub MonthlyTableIsMadeFromItsTemplate()
        ' The template lives in cstemplate under the jinryo_ prefix; the monthly table is dropped
        ' first so the test sees it created.
        My_EXECUTE(myCon, "CREATE TABLE IF NOT EXISTS cstemplate.jinryo_libcmon (lm_chart varchar(10) NOT NULL, lm_ymd varchar(8), PRIMARY KEY (lm_chart))")
        My_EXECUTE(myCon, "DROP TABLE IF EXISTS test.libcmon202401")
        ' With False, TableExist only reports whether the table is there; with True, it creates
        ' the table from the template, with the same columns in the same order.
        Assert.False(TableExist(myCon, "jinryo", "test", "libcmon202401", False))
        Assert.True(TableExist(myCon, "jinryo", "test", "libcmon202401", True))
        Dim cols = My_SELECT(myCon, "SELECT column_name FROM information_schema.columns WHERE table_schema = 'test' AND table_name = 'libcmon202401' ORDER BY ordinal_position").
            Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray()
        Assert.Equal({"lm_chart", "lm_ymd"}, cols)
    End Sub

    <Fact>
    Public Sub EncryptedResidentNumberReadsBack()
        Dim jumin = "900101-1234567"
        Dim newId As Double
        ' Encryptsql returns an SQL expression, so the resident number is encrypted by the
        ' database on insert.
        My_EXECUTE(myCon, "INSERT INTO libc_t (v) VALUES (" & Encryptsql(jumin) & ")", "test", newId)
        Dim row = My_SELECT(myCon, "SELECT v, " & Decryptsql("v", "vjumin") & " FROM libc_t WHERE id = " & newId, "test").Rows(0)
        Assert.NotEqual(jumin, row("v").ToString())
        ' The SQL-side decryption, the client-side EncryptValue and DecryptValue must all agree
        ' with the stored value.
        Assert.Equal(jumin, DecryptValue(row("vjumin").ToString(), WSREC.Setup237))
        Assert.Equal(row("v").ToString(), EncryptValue(jumin))
        Assert.Equal(jumin, DecryptValue(row("v").ToString(), "1"))
    End Sub

    <Fact>
    Public Sub BaselistValueIsSavedAndReadBack()
        ' The quote in "it's" must survive the round trip; Replace2 stores the value read back
        ' through GetEncData.
        clsBaseList.Replace("libc-test", "quote", "it's", "e1")
        Assert.Equal("it's", clsBaseList.Seeks("libc-test", "quote", "bl_myung"))
        clsBaseList.Replace2("libc-test", "secret", "", "", "", "", "", "", "pw'1")
        Assert.Equal("pw'1", clsBaseList.GetEncData("libc-test", "secret"))
        clsBaseList.Delete("libc-test")
        Assert.False(clsBaseList.Exists("libc-test", "quote"))

        ' The real 진료실 setting is changed, reread into BaseListR and then restored; an original
        ' value of 0 is treated as no entry, so the entry is deleted instead of rewritten.
        Dim old = BaseListR.진료실.PRN종료일수
        Try
            clsBaseList.Replace("진료실", "PRN종료일수", old + 7)
            BaseListDataRead()
            Assert.Equal(old + 7, BaseListR.진료실.PRN종료일수)
        Finally
            If old = 0 Then clsBaseList.Delete("진료실", "PRN종료일수") Else clsBaseList.Replace("진료실", "PRN종료일수", old)
            BaseListDataRead()
        End Try
    End Sub

End Class
