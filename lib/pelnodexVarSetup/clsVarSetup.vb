Namespace pelnodexVarSetup

    ''' <summary>
    ''' clsVarSetup is split across files: this part holds userRecord, and the other part holds the
    ''' site, business and table-creation record classes.
    ''' </summary>
    Public Class clsVarSetup

        ''' <summary>The signed-in user: one row of the member table.</summary>
        Public Structure userRecord
            ''' <summary>
            ''' userRecord is a Structure, so assigning it to another variable copies every field,
            ''' and changing the copy leaves the original unchanged. Its String fields start as
            ''' Nothing, not as the "" that the record classes give their fields, so check for
            ''' Nothing before trimming or comparing them.
            ''' </summary>
            Public ID As String
            Public Pass As String
            Public Bu As String
            Public Jinchal As String
            Public Name As String
            Public Jungji As String
            Public Part As String
            Public Sign As String
            Public signPath As String
            Public Etc1 As String
            Public Etc2 As String
            Public Etc3 As String
            Public Etc4 As String
            Public Etc5 As String
            Public Etc6 As String
            Public Etc7 As String
            Public Etc8 As String
            Public Etc9 As String
            Public Etc10 As String
            Public inDate As String
            Public pwDate As String
            Public certID As String
            Public certPass As String
            Public certDN As String
            Public certSSN As String
            Public certStatus As String
            Public certSymd As String
            Public certEymd As String
            Public certNumber As String
            Public certDate As String
            Public Lock As String
            Public lockDate As String
            Public prevPass As String
            Public Ymd As String
            Public inManager As String
            Public upManager As String
            Public ReadingAuth As String
            Public reDate As String
            Public All As String
            Public aSelect As String
            Public aInsert As String
            Public aUpdate As String
            Public aDelete As String
            Public aPrint As String
            Public authIndex As String
            ''' <summary>Id of the login-log row of the screen this user opened (LoginLogInsert).</summary>
            Public plogAuto As Long
        End Structure

    End Class

End Namespace
