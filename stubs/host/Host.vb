' Stand-in for the host program of the hospital records system: it does the host's part and no more.
' host <ShowMethod> <userId>: loads the connection settings, signs the user in from the member table
' (no password: a plain sign-in stand-in), loads elveNix.dll by file name, creates clsBojo, calls the
' Show method with the user's record and runs the message loop until the last window closes.
Imports pelnodexModCommon
Imports pelnodexVarSetup.clsVarSetup

Public Module Host

    <STAThread>
    Public Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: host <ShowMethod> <userId>")
            Return 2
        End If
        Application.EnableVisualStyles()
        DbConLoad(True)
        Dim user As userRecord
        If Not SignIn(args(1), user) Then
            Console.Error.WriteLine("no such user: " & args(1))
            Return 1
        End If
        USERNAME = user.ID
        Dim bojo = DllReflection("elveNix.dll", "clsBojo")
        Console.WriteLine("signed in " & user.ID & ", created " & bojo.GetType().FullName)
        CallByName(bojo, args(0), CallType.Method, user)
        If Application.OpenForms.Count > 0 Then
            Dim ctx As New ApplicationContext
            AddHandler Application.Idle, Sub()
                                             If Application.OpenForms.Count = 0 Then ctx.ExitThread()
                                         End Sub
            Application.Run(ctx)
        End If
        Return 0
    End Function

    ''' <summary>Reads the member row of the ID into the user record.</summary>
    Public Function SignIn(id As String, ByRef user As userRecord) As Boolean
        Using cmd As New MySql.Data.MySqlClient.MySqlCommand("SELECT * FROM cs2002.member WHERE user_id = @id", myCon)
            cmd.Parameters.AddWithValue("@id", id)
            Using dr = cmd.ExecuteReader()
                If Not dr.Read() Then Return False
                user.ID = dr("user_id").ToString()
                user.Name = dr("user_name").ToString()
                user.Bu = dr("user_bu").ToString()
                user.Jinchal = dr("user_jinchal").ToString()
                user.Part = dr("user_part").ToString()
                user.Jungji = dr("user_jungji").ToString()
                user.Pass = dr("user_pass").ToString()
            End Using
        End Using
        Return True
    End Function

End Module
