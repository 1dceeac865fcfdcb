Imports System.Net
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient

Namespace pelnodexModCommon

    ' Look-ups of names and codes in the main database, and small helpers of the screens.
    Partial Public Module modCommon

        ''' <summary>The name of a code of the code table kt ("" when unknown).</summary>
        Public Function ktMyungSeek(code As String) As String
            Return If(DpQueryFirst(Of String)(myCon, "SELECT kt_myung FROM kt WHERE kt_code = @code", New With {code}, WSREC.DBDir), "")
        End Function

        ''' <summary>Department name (kt "16" + department).</summary>
        Public Function KwamokNameSeek(con As MySqlConnection, kwamok As String) As String
            Return ktMyungSeek("16" & kwamok)
        End Function

        ''' <summary>Name of a clinic room (department 06 sub-code): the name of the doctor with that code in office on ymd,
        ''' else the department name.</summary>
        Public Function KwamokSeek(con As MySqlConnection, code As String, ymd As String) As String
            Dim name = DpQueryFirst(Of String)(con, "SELECT doctor_myung FROM doctor WHERE doctor_code = @code AND doctor_ymd <= @ymd AND (doctor_jungji = '' OR doctor_jungji >= @ymd) ORDER BY doctor_saup LIMIT 1",
                                               New With {code, ymd}, WSREC.DBDir)
            Return If(name, KwamokNameSeek(con, code))
        End Function

        ''' <summary>Station name of a ward station (bsbase of that index).</summary>
        Public Function bsBaseNameSeek(index As String, station As String) As String
            Return If(DpQueryFirst(Of String)(myCon, "SELECT bsb_stationname FROM bsbase WHERE bsb_index = @index AND bsb_station = @station LIMIT 1",
                                              New With {index, station}, WSREC.DBDir), "")
        End Function

        ''' <summary>The name of a code of a kind of codes: "유형" = the patient types (kt "02" + code).</summary>
        Public Function CodeMyungSeek(kind As String, code As String, Optional withCode As Boolean = False, Optional dflt As String = "", Optional hanbang As Boolean = False) As String
            Dim prefix = If(kind = "유형", "02", kind)
            Dim name = ktMyungSeek(prefix & code)
            If name = "" Then name = dflt
            Return If(withCode, code & " " & name, name)
        End Function

        ''' <summary>The attending doctor of an inpatient stay on ymd: the latest ward-history row (bsh) of the stay
        ''' from ymd back, else the doctor of the admission (it).</summary>
        Public Function bshJinchalSeek(con As MySqlConnection, chart As String, ibymd As String, ymd As String, bscode As String) As String
            Dim j = DpQueryFirst(Of String)(con, "SELECT bsh_jinchal FROM bsh WHERE bsh_chart = @chart AND bsh_ibymd = @ibymd AND bsh_ymd <= @ymd ORDER BY bsh_ymd DESC LIMIT 1",
                                            New With {chart, ibymd, ymd}, WSREC.DBDir)
            If j Is Nothing Then j = DpQueryFirst(Of String)(con, "SELECT it_jinchal FROM it WHERE it_chart = @chart AND it_ibymd = @ibymd ORDER BY it_auto DESC LIMIT 1",
                                                             New With {chart, ibymd}, WSREC.DBDir)
            Return If(j, "")
        End Function

        ''' <summary>The room-class fee code of a bed on ymd (the bed row in effect then); ward receives the bed's ward.</summary>
        Public Function roomClassCodeSeek(bscode As String, ymd As String, yuhyung As String, ByRef ward As String) As String
            Dim dt = My_SELECT(myCon, "SELECT bs_class, bs_ward FROM bs WHERE bs_code = '" & MySqlHelper.EscapeString(bscode & "") & "' AND bs_ymd <= '" &
                               MySqlHelper.EscapeString(ymd & "") & "' ORDER BY bs_ymd DESC LIMIT 1", WSREC.DBDir)
            If dt.Rows.Count = 0 Then Return ""
            ward = dt.Rows(0)("bs_ward").ToString()
            Return dt.Rows(0)("bs_class").ToString()
        End Function

        ''' <summary>Readmission index of a stay: how many earlier stays of the patient ended (were discharged) by its admission day.</summary>
        Public Function reIbwonIndexSeek(chart As String, ibymd As String, teymd As String, startymd As String, endymd As String, yuhyung As String) As Integer
            Return DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM it WHERE it_chart = @chart AND it_ibymd < @ibymd AND it_teymd <> '' AND it_teymd <= @ibymd",
                                            New With {chart, ibymd}, WSREC.DBDir)
        End Function

        ''' <summary>IP address of a computer of the site ("" when unknown).</summary>
        Public Function ComputerIPSeek(computerName As String) As String
            Return If(DpQueryFirst(Of String)(myCon, "SELECT computer_ip FROM computer WHERE computer_name = @computerName", New With {computerName}, WSREC.DBDir), "")
        End Function

        ''' <summary>User name given to a computer (its name when none).</summary>
        Public Function ComputerUNameSeek(computerName As String) As String
            Dim n = DpQueryFirst(Of String)(myCon, "SELECT computer_uname FROM computer WHERE computer_name = @computerName", New With {computerName}, WSREC.DBDir)
            Return If(String.IsNullOrEmpty(n), computerName, n)
        End Function

        ''' <summary>Whether the server has the database.</summary>
        Public Function dataBaseExist(dbName As String) As Boolean
            Return DpQueryFirst(Of Integer)(myCon, "SELECT COUNT(*) FROM information_schema.schemata WHERE schema_name = @dbName", New With {dbName}) > 0
        End Function

        ''' <summary>Records that the data of db changed now (setup row TableModified), so other computers reload.</summary>
        Public Sub SetTableModified(con As MySqlConnection, dbName As String)
            My_EXECUTE(con, "REPLACE INTO setup (setup_code, setup_value) VALUES ('TableModified', DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'))", dbName)
        End Sub

        ''' <summary>Text as a quoted-safe SQL literal body (MySQL escaping); Nothing gives "".</summary>
        Public Function SqlString(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return MySqlHelper.EscapeString(CStr(value))
        End Function

        ''' <summary>SqlString of text; mode 1 also trims it.</summary>
        Public Function SqlStr(value As String, Optional mode As Integer = 0) As String
            Return SqlString(If(mode = 1, Trim(value), value))
        End Function

        ''' <summary>Runs sql in db binding ?1, ?2 … to the byte arrays (NULL for Nothing).</summary>
        Public Sub byteToBlobField(con As MySqlConnection, sql As String, dbName As String, blobs As Byte()())
            UseDb(con, dbName)
            Using cmd As New MySqlCommand(sql, con)
                For i = 0 To blobs.Length - 1
                    cmd.Parameters.AddWithValue("?" & (i + 1), If(blobs(i), DBNull.Value))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Runs sql in the main database binding ?1 to the bytes.</summary>
        Public Sub byteToBlobField(sql As String, data As Byte())
            byteToBlobField(myCon, sql, WSREC.DBDir, {data})
        End Sub

        ''' <summary>The image encoded in format.</summary>
        Public Function Image2Byte(img As Image, format As Imaging.ImageFormat) As Byte()
            If img Is Nothing Then Return Nothing
            Using ms As New IO.MemoryStream
                img.Save(ms, format)
                Return ms.ToArray()
            End Using
        End Function

        Public Function Clamp(value As Integer, min As Integer, max As Integer) As Integer
            Return Math.Max(min, Math.Min(max, value))
        End Function

        Private lastDoEvents As Integer

        ''' <summary>Lets the window repaint during a long loop: Application.DoEvents at most once every interval ms.</summary>
        Public Sub DoEvents(interval As Integer)
            If Environment.TickCount - lastDoEvents < interval Then Return
            lastDoEvents = Environment.TickCount
            Application.DoEvents()
        End Sub

        ''' <summary>Opens the address in the default browser.</summary>
        Public Sub browserStart(url As String)
            Process.Start(url)
        End Sub

        ''' <summary>Downloads url to the local file.</summary>
        Public Sub IxneNex_HTTPDownLoad(url As String, localPath As String)
            Using wc As New WebClient
                wc.DownloadFile(url, localPath)
            End Using
        End Sub

        ''' <summary>Puts a shortcut to targetDir\exeName (with arg) in the special folder: a .lnk through the
        ''' Windows shell where there is one, else a .desktop launcher.</summary>
        Public Sub CreateShortcut(targetDir As String, exeName As String, lnkName As String, folder As Environment.SpecialFolder, arg As String)
            Dim dir = Environment.GetFolderPath(folder)
            Dim target = IO.Path.Combine(targetDir, exeName)
            Dim shellType = Type.GetTypeFromProgID("WScript.Shell")
            If shellType IsNot Nothing Then
                Dim shell = Activator.CreateInstance(shellType)
                Dim lnk = shell.CreateShortcut(IO.Path.Combine(dir, lnkName))
                lnk.TargetPath = target
                lnk.Arguments = arg
                lnk.WorkingDirectory = targetDir
                lnk.Save()
            Else
                IO.Directory.CreateDirectory(dir)
                IO.File.WriteAllText(IO.Path.Combine(dir, IO.Path.ChangeExtension(lnkName, ".desktop")),
                                     "[Desktop Entry]" & vbLf & "Type=Application" & vbLf & "Name=" & IO.Path.GetFileNameWithoutExtension(lnkName) & vbLf &
                                     "Exec=mono """ & target & """ " & arg & vbLf & "Path=" & targetDir & vbLf)
            End If
        End Sub

        ' The basic-examination names of the site record, also by their own names: a page imports them
        ' as "Imports pelnodexModCommon.modCommon.WSREC" and reads KichoGum0-9 unqualified.
        Public ReadOnly Property KichoGum0 As String
            Get
                Return WSREC.KichoGum0
            End Get
        End Property
        Public ReadOnly Property KichoGum1 As String
            Get
                Return WSREC.KichoGum1
            End Get
        End Property
        Public ReadOnly Property KichoGum2 As String
            Get
                Return WSREC.KichoGum2
            End Get
        End Property
        Public ReadOnly Property KichoGum3 As String
            Get
                Return WSREC.KichoGum3
            End Get
        End Property
        Public ReadOnly Property KichoGum4 As String
            Get
                Return WSREC.KichoGum4
            End Get
        End Property
        Public ReadOnly Property KichoGum5 As String
            Get
                Return WSREC.KichoGum5
            End Get
        End Property
        Public ReadOnly Property KichoGum6 As String
            Get
                Return WSREC.KichoGum6
            End Get
        End Property
        Public ReadOnly Property KichoGum7 As String
            Get
                Return WSREC.KichoGum7
            End Get
        End Property
        Public ReadOnly Property KichoGum8 As String
            Get
                Return WSREC.KichoGum8
            End Get
        End Property
        Public ReadOnly Property KichoGum9 As String
            Get
                Return WSREC.KichoGum9
            End Get
        End Property

        <DllImport("user32.dll", CharSet:=CharSet.Auto)>
        Public Function SendMessage(hWnd As IntPtr, msg As Integer, wParam As IntPtr, lParam As IntPtr) As IntPtr
        End Function

    End Module

End Namespace
