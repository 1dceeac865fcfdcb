Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient

Namespace pelnodexModCommon

    Public Module modCommon

        ''' <summary>The program's open connection to the database server.</summary>
        Public myCon As MySqlConnection

        ''' <summary>Name of the connection settings file in the program folder.</summary>
        Public Const DbConFile As String = "dbcon.ini"

        ''' <summary>The program folder: where elveNix.dll and the modules it loads by file name sit.</summary>
        Public Function ProgramDir() As String
            Return Path.GetDirectoryName(GetType(modCommon).Assembly.Location)
        End Function

        ''' <summary>Reads the connection settings file (key=value lines: Server, Port, User, Password) and opens myCon.</summary>
        Public Function DbConLoad(Optional reOpen As Boolean = False) As Boolean
            If myCon IsNot Nothing AndAlso myCon.State = ConnectionState.Open AndAlso Not reOpen Then Return True
            Dim csb As New MySqlConnectionStringBuilder With {.CharacterSet = "utf8mb4", .AllowUserVariables = True,
                                                               .ConvertZeroDateTime = True, .AllowZeroDateTime = False}
            For Each line In File.ReadAllLines(Path.Combine(ProgramDir(), DbConFile))
                Dim i = line.IndexOf("="c)
                If i <= 0 OrElse line.TrimStart().StartsWith("#") Then Continue For
                csb(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
            Next
            If myCon IsNot Nothing Then myCon.Dispose()
            myCon = New MySqlConnection(csb.ConnectionString)
            myCon.Open()
            Return True
        End Function

        ''' <summary>Runs a query in the named database and returns its rows.</summary>
        Public Function My_SELECT(con As MySqlConnection, sql As String, Optional dbName As String = "") As DataTable
            If dbName <> "" Then con.ChangeDatabase(dbName)
            Dim dt As New DataTable
            Using da As New MySqlDataAdapter(sql, con)
                da.Fill(dt)
            End Using
            Return dt
        End Function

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
