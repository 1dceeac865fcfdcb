' Stand-in for the hospital program's password-hash module pelnodexClickCrypt.dll, which
' modUser.passwordEncryption loads by file name: encryptFromMD5/Sha256/Sha512(pass, path) return the
' hash of the password's UTF-8 bytes as lower-case hex. path is the program folder the caller
' passes (APPPATH); hashing needs nothing from it.
Imports System.Security.Cryptography
Imports System.Text

Public Class clsClickCrypt

    Public Function encryptFromMD5(srcPass As String, appPath As String) As String
        Using h = MD5.Create()
            Return ToHex(h, srcPass)
        End Using
    End Function

    Public Function encryptFromSha256(srcPass As String, appPath As String) As String
        Using h = SHA256.Create()
            Return ToHex(h, srcPass)
        End Using
    End Function

    Public Function encryptFromSha512(srcPass As String, appPath As String) As String
        Using h = SHA512.Create()
            Return ToHex(h, srcPass)
        End Using
    End Function

    Private Shared Function ToHex(h As HashAlgorithm, text As String) As String
        Dim sb As New StringBuilder
        For Each b In h.ComputeHash(Encoding.UTF8.GetBytes(If(text, "")))
            sb.Append(b.ToString("x2"))
        Next
        Return sb.ToString()
    End Function

End Class
