Namespace pelnodexVarSetup

    Partial Public Class clsVarSetup

        ''' <summary>The site record (modCommon.WSREC): the database names and the site's setup values.
        ''' DbConLoad fills each field from the row of the setup table whose setup_code is the field's name.</summary>
        Public Class wsRecord
            ''' <summary>Main database (the Database key of the settings file).</summary>
            Public DBDir As String = ""
            ''' <summary>Prefix of the per-business visit databases (JinryoDir &amp; "01").</summary>
            Public JinryoDir As String = ""
            ''' <summary>Prefix of the per-business oriental-medicine visit databases.</summary>
            Public MisDir As String = ""
            Public BackUpDir As String = ""
            ''' <summary>The manager's password.</summary>
            Public PassWord As String = ""
            Public HanbangYn As Boolean
            Public HanLocalYn As Boolean
            Public ttsYn As Boolean
            Public UseCommonForm As Boolean
            Public preCheckUsing As Boolean
            Public preCheckSite As String = ""
            Public 환자특정정보사용여부 As Boolean
            Public UseChuna As String = ""
            Public YoungsuPrt As String = ""
            Public KichoGum0 As String = ""
            Public KichoGum1 As String = ""
            Public KichoGum2 As String = ""
            Public KichoGum3 As String = ""
            Public KichoGum4 As String = ""
            Public KichoGum5 As String = ""
            Public KichoGum6 As String = ""
            Public KichoGum7 As String = ""
            Public KichoGum8 As String = ""
            Public KichoGum9 As String = ""
            Public Setup18 As String = ""
            Public Setup30 As String = ""
            Public Setup31 As String = ""
            Public Setup42 As String = ""
            Public Setup64 As String = ""
            Public Setup75 As String = ""
            Public Setup146 As String = ""
            Public Setup153 As String = ""
            Public Setup176 As String = ""
            Public Setup208 As String = ""
            Public Setup209 As String = ""
            ''' <summary>The encryption type of newly stored resident numbers (passed to DecryptValue).</summary>
            Public Setup237 As String = ""
        End Class

        ''' <summary>One business of the site (modCommon.WKSREC(n), n = 1 for the first business).</summary>
        Public Class wksRecord
            ''' <summary>The 8-character institution number; "" for an unused slot.</summary>
            Public Yoyangno As String = ""
            Public Name As String = ""
            Public kSetup4 As String = ""
            Public kSetup10 As String = ""
            Public kSetup11 As String = ""
            Public kSetup28 As String = ""
            ''' <summary>Infectious-disease report token (saupsetup code "060").</summary>
            Public kSetup31 As String = ""
            ''' <summary>Infectious-disease report password (saupsetup code "061").</summary>
            Public kSetup32 As String = ""

            ''' <summary>The saupsetup code stored for each kSetup field.</summary>
            Public Shared ReadOnly SetupCodes As New Dictionary(Of String, String) From {
                {"004", "kSetup4"}, {"010", "kSetup10"}, {"011", "kSetup11"}, {"028", "kSetup28"},
                {"060", "kSetup31"}, {"061", "kSetup32"}}
        End Class

        ''' <summary>A table that modCommon.TableCreate makes from its template when it is missing.</summary>
        Public Class CreateTableRecord
            Public Property Database As String
            Public Property TableName As String
            ''' <summary>The template set ("" for the main database's tables, "jinryo"/"hjinryo" for visit tables).</summary>
            Public Property DataDir As String = ""
        End Class

    End Class

End Namespace
