Imports pelnodexModCommon
Imports Xunit

''' <summary>The start: the connection settings, the sign-in row and clsBojo loaded by file name.</summary>
Public Class StartTests

    <Fact>
    Public Sub HostSignsInTheSeededUserAndCreatesClsBojo()
        DbConLoad(True)
        Dim user As pelnodexVarSetup.clsVarSetup.userRecord
        Assert.True(host.Host.SignIn("ADMINISTRATOR", user))
        Assert.Equal("9", user.Part)
        Assert.False(host.Host.SignIn("nobody", user))
        Dim bojo = DllReflection("elveNix.dll", "clsBojo")
        Assert.IsType(Of elveNix.clsBojo)(bojo)
    End Sub

End Class
