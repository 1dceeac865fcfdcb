Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports Dapper
Imports MySql.Data.MySqlClient
Imports pelnodexVarSetup.clsVarSetup

Namespace pelnodexModCommon

    Partial Public Module modCommon

        ''' <summary>The program's open connection to the database server.</summary>
        Public myCon As MySqlConnection

        ''' <summary>Name of the connection settings file in the program folder.</summary>
        Public Const DbConFile As String = "dbcon.ini"

        ''' <summary>The site record: database names and setup values (the setup table of the main database).</summary>
        Public WSREC As New wsRecord
        ''' <summary>The businesses of the site: WKSREC(1) is the first; unused slots have an empty Yoyangno.</summary>
        Public WKSREC(99) As wksRecord
        ''' <summary>The settings read from the baselist table (BaseListDataRead).</summary>
        Public BaseListR As New BaseListRecord

        ''' <summary>This workstation's name.</summary>
        Public COMNAME As String = Environment.MachineName
        ''' <summary>The signed-in user's name, written to the inuser/upuser columns.</summary>
        Public USERNAME As String = ""
        ''' <summary>Folder the settings file is read from (the program folder unless set).</summary>
        Public BasePath As String = ""
        ''' <summary>The program folder.</summary>
        Public APPPATH As String = ProgramDir()
        ''' <summary>Messages of long runs: while any is listed the automatic logout waits.</summary>
        Public LogoutTimerMessageList As New List(Of String)
        Public LogoutTimerMessage As String = ""

        ''' <summary>Key of the resident-number encryption (EncKey in the settings file).</summary>
        Private EncKey As String = ""

        Public Const WM_CLOSE As Integer = &H10

        ''' <summary>The program folder: where elveNix.dll and the modules it loads by file name sit.</summary>
        Public Function ProgramDir() As String
            Return Path.GetDirectoryName(GetType(modCommon).Assembly.Location)
        End Function

        ''' <summary>Reads the connection settings file (key=value lines: Server, Port, User, Password, Database, EncKey),
        ''' opens myCon and loads the site record, the businesses and the base lists.</summary>
        Public Function DbConLoad(Optional reOpen As Boolean = False) As Boolean
            If myCon IsNot Nothing AndAlso myCon.State = ConnectionState.Open AndAlso Not reOpen Then Return True
            Dim csb As New MySqlConnectionStringBuilder With {.CharacterSet = "utf8mb4", .AllowUserVariables = True,
                                                               .ConvertZeroDateTime = True, .AllowZeroDateTime = False}
            For Each line In File.ReadAllLines(Path.Combine(If(BasePath = "", ProgramDir(), BasePath), DbConFile))
                Dim i = line.IndexOf("="c)
                If i <= 0 OrElse line.TrimStart().StartsWith("#") Then Continue For
                Dim key = line.Substring(0, i).Trim(), value = line.Substring(i + 1).Trim()
                If key.Equals("EncKey", StringComparison.OrdinalIgnoreCase) Then
                    EncKey = value
                Else
                    csb(key) = value
                End If
            Next
            If csb.Database = "" Then csb.Database = "cs2002"
            If myCon IsNot Nothing Then myCon.Dispose()
            myCon = New MySqlConnection(csb.ConnectionString)
            myCon.Open()
            SiteLoad(csb.Database)
            BaseListDataRead()
            Return True
        End Function

        ''' <summary>Fills WSREC from the setup table (one row per field: setup_code = field name) and WKSREC from saup/saupsetup.</summary>
        Private Sub SiteLoad(dbName As String)
            Dim ws As New wsRecord With {.DBDir = dbName}
            For Each r As DataRow In My_SELECT(myCon, "SELECT setup_code, setup_value FROM setup", dbName).Rows
                Dim f = GetType(wsRecord).GetField(r(0).ToString(), BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                If f Is Nothing OrElse f.Name = "DBDir" Then Continue For
                Dim v = r(1).ToString()
                If f.FieldType Is GetType(Boolean) Then
                    f.SetValue(ws, v = "1" OrElse v.ToUpper() = "Y" OrElse v.ToUpper() = "TRUE")
                Else
                    f.SetValue(ws, v)
                End If
            Next
            WSREC = ws
            For i = 0 To WKSREC.Length - 1
                WKSREC(i) = New wksRecord
            Next
            For Each r As DataRow In My_SELECT(myCon, "SELECT saup_no, saup_yoyangno, saup_name FROM saup", dbName).Rows
                Dim n = CInt(Val(r(0)))
                If n < 1 OrElse n > WKSREC.Length - 1 Then Continue For
                WKSREC(n).Yoyangno = r(1).ToString()
                WKSREC(n).Name = r(2).ToString()
            Next
            For Each r As DataRow In My_SELECT(myCon, "SELECT ss_saup, ss_code, ss_value FROM saupsetup", dbName).Rows
                Dim n = CInt(Val(r(0)))
                Dim fieldName As String = Nothing
                If n < 1 OrElse n > WKSREC.Length - 1 OrElse Not wksRecord.SetupCodes.TryGetValue(r(1).ToString(), fieldName) Then Continue For
                GetType(wksRecord).GetField(fieldName).SetValue(WKSREC(n), r(2).ToString())
            Next
        End Sub

        Private Sub UseDb(con As MySqlConnection, dbName As String)
            If con.State <> ConnectionState.Open Then con.Open()
            If dbName <> "" AndAlso Not String.Equals(con.Database, dbName, StringComparison.OrdinalIgnoreCase) Then con.ChangeDatabase(dbName)
        End Sub

        ''' <summary>Runs a query in the named database ("" = the current one) and returns its rows.</summary>
        Public Function My_SELECT(con As MySqlConnection, sql As String, Optional dbName As String = "") As DataTable
            UseDb(con, dbName)
            Dim dt As New DataTable
            Using da As New MySqlDataAdapter(sql, con)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>Runs statements (several may be separated by ;) in the named database; lastId receives the new auto-increment id.</summary>
        Public Function My_EXECUTE(con As MySqlConnection, sql As String, Optional dbName As String = "", Optional ByRef lastId As Double = 0) As Integer
            UseDb(con, dbName)
            Using cmd As New MySqlCommand(sql, con)
                Dim n = cmd.ExecuteNonQuery()
                lastId = cmd.LastInsertedId
                Return n
            End Using
        End Function

        ''' <summary>Opens a reader on a query in the named database; the caller disposes it.</summary>
        Public Function My_Reader(con As MySqlConnection, sql As String, Optional dbName As String = "") As MySqlDataReader
            UseDb(con, dbName)
            Return New MySqlCommand(sql, con).ExecuteReader()
        End Function

        Public Function MyReader(con As MySqlConnection, sql As String, Optional dbName As String = "") As MySqlDataReader
            Return My_Reader(con, sql, dbName)
        End Function

        Private ReadOnly mappedTypes As New HashSet(Of Type)

        ''' <summary>Maps a column to a property: by name, else by the name without its table prefix and underscores
        ''' (hdl_lab_satisfy → Labsatisfy, doctor_code → Code).</summary>
        Friend Function ColumnProperty(t As Type, column As String) As PropertyInfo
            Dim flags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase
            Dim p = t.GetProperty(column, flags)
            If p Is Nothing AndAlso column.Contains("_") Then
                p = t.GetProperty(column.Substring(column.IndexOf("_"c) + 1).Replace("_", ""), flags)
            End If
            If p Is Nothing Then p = t.GetProperty(column.Replace("_", ""), flags)
            Return p
        End Function

        Private Sub MapType(t As Type)
            SyncLock mappedTypes
                If mappedTypes.Contains(t) OrElse t.IsPrimitive OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse
                   t Is GetType(Date) OrElse Nullable.GetUnderlyingType(t) IsNot Nothing Then Return
                SqlMapper.SetTypeMap(t, New CustomPropertyTypeMap(t, Function(tt, col) ColumnProperty(tt, col)))
                mappedTypes.Add(t)
            End SyncLock
        End Sub

        ''' <summary>Runs a query with @name parameters taken from an (anonymous) object and maps the rows to T.</summary>
        Public Function DpQuery(Of T)(con As MySqlConnection, sql As String, Optional param As Object = Nothing, Optional dbName As String = "") As IEnumerable(Of T)
            UseDb(con, dbName)
            MapType(GetType(T))
            Return con.Query(Of T)(sql, param)
        End Function

        ''' <summary>The first row (or first column of it) mapped to T; the default of T when there is no row.</summary>
        Public Function DpQueryFirst(Of T)(con As MySqlConnection, sql As String, Optional param As Object = Nothing, Optional dbName As String = "") As T
            UseDb(con, dbName)
            MapType(GetType(T))
            Return con.QueryFirstOrDefault(Of T)(sql, param)
        End Function

        ''' <summary>Runs body in one transaction: committed when it returns, rolled back when it throws.
        ''' With showError the error is shown and False returned; otherwise it is thrown on.</summary>
        Public Function Transaction(con As MySqlConnection, body As Action, Optional showError As Boolean = True) As Boolean
            My_EXECUTE(con, "START TRANSACTION")
            Try
                body()
                My_EXECUTE(con, "COMMIT")
                Return True
            Catch ex As Exception
                My_EXECUTE(con, "ROLLBACK")
                If Not showError Then Throw
                Msg(ex.Message, MessageBoxButtons.OK, 3, "")
                Return False
            End Try
        End Function

        ''' <summary>Whether db.table exists.</summary>
        Public Function TableExists(dbName As String, tableName As String) As Boolean
            Return DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = @dbName AND table_name = @tableName",
                                            New With {dbName, tableName}) > 0
        End Function

        ''' <summary>Whether db.table exists; with create a missing table is first made from its template (TableCreate).</summary>
        Public Function TableExist(con As MySqlConnection, dataDir As String, dbName As String, tableName As String, Optional create As Boolean = False) As Boolean
            If TableExists(dbName, tableName) Then Return True
            If Not create Then Return False
            TableCreate(con, dataDir, dbName, tableName)
            Return TableExists(dbName, tableName)
        End Function

        ''' <summary>Database holding the table templates: a table named as the table without its month digits
        ''' (jr202401 → jr), prefixed with the data folder and "_" when one is given ("jinryo_jr", "hjinryo_jr").</summary>
        Public Const TemplateDb As String = "cstemplate"

        Public Function TemplateName(dataDir As String, tableName As String) As String
            Dim baseName = tableName.TrimEnd("0"c, "1"c, "2"c, "3"c, "4"c, "5"c, "6"c, "7"c, "8"c, "9"c)
            Return If(dataDir = "", baseName, dataDir & "_" & baseName)
        End Function

        ''' <summary>Creates db.table, when missing, with the structure of its template table (TemplateName).</summary>
        Public Sub TableCreate(con As MySqlConnection, dataDir As String, dbName As String, tableName As String)
            Dim tmpl = TemplateName(dataDir, tableName)
            If Not TableExists(TemplateDb, tmpl) Then Throw New InvalidOperationException("no template " & TemplateDb & "." & tmpl & " for " & dbName & "." & tableName)
            My_EXECUTE(con, String.Format("CREATE DATABASE IF NOT EXISTS `{0}` CHARACTER SET utf8mb4", dbName))
            My_EXECUTE(con, String.Format("CREATE TABLE IF NOT EXISTS `{0}`.`{1}` LIKE `{2}`.`{3}`", dbName, tableName, TemplateDb, tmpl))
        End Sub

        ''' <summary>Creates each listed table that is missing from its template.</summary>
        Public Sub TableCreate(con As MySqlConnection, tables As List(Of CreateTableRecord))
            For Each t In tables
                TableCreate(con, t.DataDir, t.Database, t.TableName)
            Next
        End Sub

        ''' <summary>Message box: icon 1 information, 2 warning, 3 error, 4 question.</summary>
        Public Function Msg(text As String, Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As Integer = 0, Optional caption As String = "") As DialogResult
            Dim ic As MessageBoxIcon
            Select Case icon
                Case 1 : ic = MessageBoxIcon.Information
                Case 2 : ic = MessageBoxIcon.Warning
                Case 3 : ic = MessageBoxIcon.Error
                Case 4 : ic = MessageBoxIcon.Question
                Case Else : ic = MessageBoxIcon.None
            End Select
            Return MessageBox.Show(text, caption, buttons, ic)
        End Function

        ''' <summary>Logs that the user opened a program; returns the log row's id (kept in userRecord.plogAuto).</summary>
        Public Function LoginLogInsert(usr As userRecord, pgName As String) As Long
            Dim id As Double
            Using cmd As New MySqlCommand("INSERT INTO cs2002log.loginlog (ll_id, ll_name, ll_computer, ll_program, ll_indate) VALUES (@id, @name, @com, @pg, NOW())", myCon)
                cmd.Parameters.AddWithValue("@id", If(usr.ID, ""))
                cmd.Parameters.AddWithValue("@name", If(usr.Name, ""))
                cmd.Parameters.AddWithValue("@com", COMNAME)
                cmd.Parameters.AddWithValue("@pg", If(pgName, ""))
                cmd.ExecuteNonQuery()
                id = cmd.LastInsertedId
            End Using
            Return CLng(id)
        End Function

        ''' <summary>Logs that the program of log row logAuto was closed.</summary>
        Public Sub LoginLogInsert_Out(logAuto As Long, Optional usr As userRecord = Nothing, Optional pgName As String = "")
            Using cmd As New MySqlCommand("UPDATE cs2002log.loginlog SET ll_outdate = NOW() WHERE ll_auto = @auto", myCon)
                cmd.Parameters.AddWithValue("@auto", logAuto)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>The database server's time, yyyyMMddHHmmss.</summary>
        Public Function ServerTimeSeek() As String
            Return DpQueryFirst(Of String)(myCon, "SELECT DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')")
        End Function

        ''' <summary>Number of days of the month, two digits.</summary>
        Public Function NalsuGaesan2(year As Integer, month As Integer) As String
            Return Format(Date.DaysInMonth(year, month), "00")
        End Function

        ''' <summary>Number of days of the month of d (its last day), two digits.</summary>
        Public Function NalsuGaesan(d As Date) As String
            Return NalsuGaesan2(d.Year, d.Month)
        End Function

        ''' <summary>Rounds half away from zero to digits places (cut: drop the rest instead); fmt, when given, formats the result.</summary>
        Public Function RoundD(value As Double, digits As Integer, Optional cut As Boolean = False, Optional fmt As String = "") As Double
            Dim p = Math.Pow(10, digits)
            Dim r = If(cut, Math.Truncate(value * p) / p, Math.Round(value, digits, MidpointRounding.AwayFromZero))
            If fmt <> "" Then r = CDbl(Format(r, fmt))
            Return r
        End Function

        ''' <summary>Display width of a character in fixed-width records: 1 for ASCII, 2 otherwise.</summary>
        Private Function CharWidth(c As Char) As Integer
            Return If(AscW(c) < 128, 1, 2)
        End Function

        ''' <summary>Cuts text to width columns (Korean characters take two) and pads it with spaces to exactly width.</summary>
        Public Function HLeft(text As String, width As Integer) As String
            Dim sb As New StringBuilder
            Dim w = 0
            For Each c In If(text, "")
                If w + CharWidth(c) > width Then Exit For
                sb.Append(c)
                w += CharWidth(c)
            Next
            Return sb.Append(" "c, width - w).ToString()
        End Function

        ''' <summary>Cleans text before it is saved: drops control characters (mode 0 keeps line breaks and tabs, mode 1 turns them into spaces).</summary>
        Public Function GetStr(text As String, Optional mode As Integer = 0) As String
            Dim sb As New StringBuilder
            For Each c In If(text, "")
                If c = vbCr OrElse c = vbLf OrElse c = vbTab Then
                    sb.Append(If(mode = 1, " "c, c))
                ElseIf Not Char.IsControl(c) Then
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Formats a digit string with a mask ("20240105", "0000-00-00" → "2024-01-05"); "" stays "".</summary>
        Public Function sFormat(value As String, mask As String) As String
            If Trim(value & "") = "" Then Return ""
            Return Format(Val(value), mask)
        End Function

        ''' <summary>A yyyyMMdd date; dflt when the text is not one.</summary>
        Public Function getDate(ymd As String, Optional dflt As Date = Nothing) As Date
            Dim d As Date
            If Date.TryParseExact(Trim(ymd & ""), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Return dflt
        End Function

        ''' <summary>Whether a form of that name is open.</summary>
        Public Function FormActing(formName As String) As Boolean
            For Each f As Form In Application.OpenForms
                If String.Equals(f.Name, formName, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        ''' <summary>Element index of arr, or Nothing when arr is Nothing or too short.</summary>
        Public Function [get](Of T)(arr As T(), index As Integer) As T
            If arr Is Nothing OrElse index < 0 OrElse index >= arr.Length Then Return Nothing
            Return arr(index)
        End Function

        ''' <summary>Name of the business's visit database (JinryoDir and the two-digit business number).</summary>
        Public Function GetJinDBNameBySaup(saup As String) As String
            Return WSREC.JinryoDir & Format(Val(saup), "00")
        End Function

        ''' <summary>A user's name from the member table ("" when unknown).</summary>
        Public Function UserNameSeek(id As String) As String
            Return If(DpQueryFirst(Of String)(myCon, "SELECT user_name FROM member WHERE user_id = @id", New With {id}, WSREC.DBDir), "")
        End Function

        ''' <summary>Writes an error to the error log (cs2002log.errlog) and shows it when asked.</summary>
        Public Sub ErrLog(program As String, where As String, sql As String, Optional show As Boolean = False)
            Using cmd As New MySqlCommand("INSERT INTO cs2002log.errlog (el_datetime, el_computer, el_program, el_where, el_text) VALUES (NOW(), @com, @pg, @wh, @tx)", myCon)
                cmd.Parameters.AddWithValue("@com", COMNAME)
                cmd.Parameters.AddWithValue("@pg", If(program, ""))
                cmd.Parameters.AddWithValue("@wh", If(where, ""))
                cmd.Parameters.AddWithValue("@tx", If(sql, ""))
                cmd.ExecuteNonQuery()
            End Using
            If show Then Msg(where & vbCrLf & sql, MessageBoxButtons.OK, 3, program)
        End Sub

        Public Sub ErrLog2(text As String, Optional show As Boolean = False)
            ErrLog(Assembly.GetCallingAssembly().GetName().Name, "", text, show)
        End Sub

        ' ---- Resident numbers stored encrypted ------------------------------------------------------------
        ' Stored values are HEX(AES_ENCRYPT(plain, EncKey)) made by the server (Encryptsql) or, identically, by
        ' EncryptValue (AES-128-ECB, PKCS7, key folded to 16 bytes as the server does). Decryptsql decrypts in
        ' the query; a value that is not such a ciphertext (a row stored plain) comes back NULL, so the caller
        ' keeps the stored field. DecryptValue finishes on the program side: for an encryption type other than
        ' "" / "0" it decrypts a value that is still ciphertext.

        Private Function SqlText(value As String) As String
            Return "'" & MySqlHelper.EscapeString(If(value, "")) & "'"
        End Function

        ''' <summary>SQL value expression that stores plain encrypted.</summary>
        Public Function Encryptsql(plain As String) As String
            Return "HEX(AES_ENCRYPT(" & SqlText(plain) & ", " & SqlText(EncKey) & "))"
        End Function

        ''' <summary>SQL select expression: column decrypted under the alias.</summary>
        Public Function Decryptsql(column As String, aliasName As String) As String
            Return "CAST(AES_DECRYPT(UNHEX(" & column & "), " & SqlText(EncKey) & ") AS CHAR) AS " & aliasName
        End Function

        Private Function AesEcb() As Aes
            Dim key(15) As Byte
            Dim kb = Encoding.UTF8.GetBytes(EncKey)
            For i = 0 To kb.Length - 1
                key(i Mod 16) = key(i Mod 16) Xor kb(i)
            Next
            Dim a = Aes.Create()
            a.Mode = CipherMode.ECB
            a.Padding = PaddingMode.PKCS7
            a.Key = key
            Return a
        End Function

        ''' <summary>The stored (hex ciphertext) form of plain, as Encryptsql makes it.</summary>
        Public Function EncryptValue(plain As String) As String
            Using a = AesEcb(), enc = a.CreateEncryptor()
                Dim b = Encoding.UTF8.GetBytes(If(plain, ""))
                Return BitConverter.ToString(enc.TransformFinalBlock(b, 0, b.Length)).Replace("-", "")
            End Using
        End Function

        ''' <summary>The plain value: for encryption type "" or "0" the value itself; otherwise a value still in
        ''' ciphertext form is decrypted (one Decryptsql already decrypted is returned as it is).</summary>
        Public Function DecryptValue(value As String, encType As String) As String
            value = If(value, "")
            If Trim(encType & "") = "" OrElse Trim(encType) = "0" Then Return value
            If value.Length = 0 OrElse value.Length Mod 32 <> 0 OrElse Not value.All(AddressOf Uri.IsHexDigit) Then Return value
            Try
                Dim b(value.Length \ 2 - 1) As Byte
                For i = 0 To b.Length - 1
                    b(i) = Convert.ToByte(value.Substring(i * 2, 2), 16)
                Next
                Using a = AesEcb(), dec = a.CreateDecryptor()
                    Return Encoding.UTF8.GetString(dec.TransformFinalBlock(b, 0, b.Length))
                End Using
            Catch ex As CryptographicException
                Return value
            End Try
        End Function

        ' ---- Base lists -------------------------------------------------------------------------------------

        ''' <summary>Reads BaseListR again from the baselist table.</summary>
        Public Sub BaseListDataRead()
            BaseListR = BaseListRecord.Load()
        End Sub

        ''' <summary>Loads a DLL from the program folder by file name and creates its class (the class name may omit the namespace).</summary>
        Public Function DllRef(dllName As String, className As String, args As Object()) As Object
            Dim asm = Assembly.LoadFrom(Path.Combine(ProgramDir(), dllName))
            Dim t = asm.GetType(className, False, True)
            If t Is Nothing Then t = asm.GetTypes().FirstOrDefault(Function(x) String.Equals(x.Name, className, StringComparison.OrdinalIgnoreCase))
            If t Is Nothing Then Throw New TypeLoadException(className & " not found in " & dllName)
            Return Activator.CreateInstance(t, args)
        End Function

        Public Function DllReflection(dllName As String, className As String) As Object
            Return DllRef(dllName, className, New Object() {})
        End Function

    End Module

End Namespace
