Imports pelnodexControls
Imports pelnodexModCommon
Imports pelnodexVarSetup
Imports pelnodexVarSetup.clsVarSetup
Imports ConvenientLib.Common.Sqls
Imports MySql.Data.MySqlClient

Module modUser

    ''' <summary>
    ''' Looks up a bu code's name in table kt, where codes are stored with the prefix 18; for
    ''' example, buCode "05" queries kt_code '1805'. Returns an empty string when no row matches,
    ''' and otherwise the trimmed kt_myung of the first row.
    ''' </summary>
    Function buCodeNameSeek(buCode As String) As String
        Dim sSQL As String
        Dim sRs As DataTable
        sSQL = " SELECT kt_myung FROM kt "
        ' Appending "" turns Nothing into an empty string, and EscapeString keeps quotes inside
        ' the code from ending the SQL literal.
        sSQL &= " WHERE kt_code = '18" & MySqlHelper.EscapeString(buCode & "") & "' "
        sRs = My_SELECT(myCon, sSQL, WSREC.DBDir)
        If sRs.Rows.Count = 0 Then
            buCodeNameSeek = ""
        Else
            buCodeNameSeek = Trim(sRs.Rows(0)("kt_myung") & "")
            sRs.Dispose()
        End If
        sRs = Nothing
    End Function

    Function partNameSeek(Part As String) As String
        ' Trim lets " 9" match. Any other value, including an empty one, falls to the general-user
        ' label.
        Select Case Trim(Part)
            Case "9"
                partNameSeek = "관리자"
            Case "8"
                partNameSeek = "일반관리자"
            Case Else
                partNameSeek = "일반사용자"
        End Select
    End Function

    Friend Sub textGotfocus(ByRef txtObj As Object)
        ' The whole text is selected, so typing replaces it. CType throws InvalidCastException if
        ' the object is not a TextBoxX.
        With CType(txtObj, DevComponents.DotNetBar.Controls.TextBoxX)
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
        End With
    End Sub

    Friend Function passwordEncryption(ByVal encType As String, ByVal srcPass As String) As String
        Dim obj As Object
        obj = DllReflection("pelnodexClickCrypt.dll", "clsClickCrypt")

        ' UCase makes the hash name case-insensitive. The three methods are late-bound on the
        ' object from DllReflection, so a method it lacks fails only at run time.
        Select Case UCase(encType)
            Case "MD5"
                passwordEncryption = obj.encryptFromMD5(srcPass, APPPATH)
            Case "SHA256"
                passwordEncryption = obj.encryptFromSha256(srcPass, APPPATH)
            Case "SHA512"
                passwordEncryption = obj.encryptFromSha512(srcPass, APPPATH)
            Case Else
                passwordEncryption = srcPass
        End Select

        obj = Nothing
    End Function
    ''' <summary>
    ''' Checks length and variety. Under 8 characters always fails, including Nothing; 8 or 9
    ''' characters need 3 character classes, and 10 or more need 2. For example, "abcd1234"
    ''' (letters, digits) fails, "abcd1234!" passes, and "abcdef1234" passes.
    ''' </summary>
    Friend Function passwordValidate(ByRef uPass As String) As Boolean
        Dim i As Integer
        Dim alphaUchk As Integer
        Dim alphaLchk As Integer
        Dim hanChk As Integer
        Dim numChk As Integer
        Dim etcChk As Integer
        Dim valChk As Integer

        passwordValidate = True
        If Len(uPass) < 8 Then
            passwordValidate = False
            Exit Function
        End If

        alphaUchk = 0
        alphaLchk = 0
        numChk = 0
        etcChk = 0

        For i = 1 To Len(uPass)
            ' Classes are ASCII letters of either case, digits and ASCII punctuation. Any other
            ' character, such as a space or Hangul, counts toward the length but adds no class.
            Select Case Asc(Mid(uPass, i, 1))
                Case &H41 To &H5A, &H61 To &H7A
                    alphaUchk = 1
                Case &H30 To &H39
                    numChk = 1
                Case &H21 To &H2F, &H3A To &H40, &H5B To &H60, &H7B To &H7E
                    etcChk = 1
            End Select
        Next

        If (alphaUchk = 1 And alphaLchk = 1) Then
            alphaLchk = 0
        End If

        ' Each class adds at most 1, however often its characters appear.
        valChk = alphaUchk + alphaLchk + numChk + etcChk

        If Len(uPass) >= 10 Then
            If valChk < 2 Then
                passwordValidate = False
                Exit Function
            End If
        Else
            If valChk < 3 Then
                passwordValidate = False
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Chooses the lookup by the trimmed bu code. "06" calls KwamokSeek with today's date as
    ''' yyyyMMdd, "11" calls bsBaseNameSeek with kind "1", and every other code reads kt with the
    ''' prefix 19 plus sebuCode.
    ''' </summary>
    Friend Function sebuCodeNameSeek(buCode As String, sebuCode As String) As String
        Dim sbToday As String
        sbToday = Format(Date.Today, "yyyyMMdd")
        Select Case Trim(buCode)
            Case "06"
                Return KwamokSeek(myCon, sebuCode, sbToday)
            Case "11"
                Return bsBaseNameSeek("1", sebuCode)
            Case Else
                Return ktMyungSeek("19" & sebuCode)
        End Select
    End Function

    ''' <summary>
    ''' Blanks the text fields and sets all six permission flags to "0" and authIndex to "000000".
    ''' ByRef lets the caller's variable receive the changes even if userRecord is a structure.
    ''' Fields such as prevPass, Ymd, inManager and Etc6 are not touched here.
    ''' </summary>
    Public Sub usrRecordClear(ByRef ousrR As userRecord)
        ousrR.ID = ""
        ousrR.Pass = ""
        ousrR.Bu = ""
        ousrR.Jinchal = ""
        ousrR.Name = ""
        ousrR.Jungji = ""
        ousrR.Part = ""
        ousrR.Sign = ""
        ousrR.signPath = ""
        ousrR.Etc1 = ""
        ousrR.Etc2 = ""
        ousrR.inDate = ""
        ousrR.pwDate = ""
        ousrR.Etc3 = ""
        ousrR.Etc4 = ""
        ousrR.Etc5 = ""
        ousrR.certID = ""
        ousrR.certPass = ""
        ousrR.certDN = ""
        ousrR.certSSN = ""
        ousrR.certStatus = ""
        ousrR.certSymd = ""
        ousrR.certEymd = ""
        ousrR.certNumber = ""
        ousrR.certDate = ""
        ousrR.Lock = ""
        ousrR.lockDate = ""

        ousrR.All = "0"
        ousrR.aSelect = "0"
        ousrR.aInsert = "0"
        ousrR.aUpdate = "0"
        ousrR.aDelete = "0"
        ousrR.aPrint = "0"
        ousrR.authIndex = "000000"
    End Sub

    ''' <summary>
    ''' Starts from the cleared state, then copies each user_ column trimmed; &amp; "" turns DBNull
    ''' into an empty string. A row missing any of these columns throws from the DataRow indexer.
    ''' </summary>
    Friend Function userReadFromRs(dR As DataRow) As userRecord
        Dim ousrR As userRecord

        ousrR = New userRecord
        Call usrRecordClear(ousrR)

        ousrR.ID = Trim(dR("user_id") & "")
        ousrR.Pass = Trim(dR("user_pass") & "")
        ousrR.Bu = Trim(dR("user_bu") & "")
        ousrR.Jinchal = Trim(dR("user_jinchal") & "")
        ousrR.Name = Trim(dR("user_name") & "")
        ousrR.Jungji = Trim(dR("user_jungji") & "")
        ousrR.Part = Trim(dR("user_part") & "")
        ousrR.Sign = ""
        ousrR.signPath = Trim(dR("user_signpath") & "")
        ousrR.Etc1 = Trim(dR("user_etc1") & "")
        ousrR.Etc2 = Trim(dR("user_etc2") & "")
        ousrR.inDate = Trim(dR("user_indate") & "")
        ousrR.pwDate = Trim(dR("user_pwdate") & "")
        ousrR.Etc3 = Trim(dR("user_etc3") & "")
        ousrR.Etc4 = Trim(dR("user_etc4") & "")
        ousrR.Etc5 = Trim(dR("user_etc5") & "")
        ousrR.certID = Trim(dR("user_certid") & "")
        ousrR.certPass = Trim(dR("user_certpass") & "")
        ousrR.certDN = Trim(dR("user_certdn") & "")
        ousrR.certSSN = Trim(dR("user_certssn") & "")
        ousrR.certStatus = Trim(dR("user_certstatus") & "")
        ousrR.certSymd = Trim(dR("user_certsymd") & "")
        ousrR.certEymd = Trim(dR("user_certeymd") & "")
        ousrR.certNumber = Trim(dR("user_certnumber") & "")
        ousrR.certDate = Trim(dR("user_certdate") & "")
        ousrR.Lock = Trim(dR("user_lock") & "")
        ousrR.lockDate = Trim(dR("user_lockdate") & "")
        ousrR.prevPass = Trim(dR("user_prevpass") & "")
        ousrR.Ymd = Trim(dR("user_ymd") & "")

        ousrR.inManager = Trim(dR("user_inmanager") & "")
        ousrR.upManager = Trim(dR("user_upmanager") & "")
        ousrR.Etc6 = Trim(dR("user_etc6") & "")
        ousrR.Etc7 = Trim(dR("user_etc7") & "")
        ' ReadingAuth is a copy of Etc7 and reDate a copy of Etc4, not separate columns.
        ousrR.ReadingAuth = ousrR.Etc7
        ousrR.Etc8 = Trim(dR("user_etc8") & "")
        ousrR.Etc9 = Trim(dR("user_etc9") & "")
        ousrR.Etc10 = Trim(dR("user_etc10") & "")
        ousrR.reDate = ousrR.Etc4

        ' When user_ymd is blank, Ymd takes the first 8 characters of inDate, or all of it if
        ' inDate is shorter.
        If Trim(ousrR.Ymd) = "" Then ousrR.Ymd = Left(ousrR.inDate, 8)

        userReadFromRs = ousrR
    End Function

    ''' <summary>Runs a query in the named database with @-parameters taken from an anonymous object.</summary>
    Friend Function UserSelect(sql As String, db As String, Optional param As Object = Nothing) As DataTable
        ' The switch applies to the shared myCon and stays in effect for every later command on
        ' it, including ones that never call ChangeDatabase.
        myCon.ChangeDatabase(db)
        Dim dt As New DataTable
        ' Dapper binds each property of param to the matching @ name. The Using block closes the
        ' reader once Load has copied the rows, so the connection can run its next command.
        Using rd = Dapper.SqlMapper.ExecuteReader(myCon, sql, param)
            dt.Load(rd)
        End Using
        Return dt
    End Function

    ''' <summary>Runs a statement in the named database with @-parameters taken from an anonymous object.</summary>
    Friend Function UserExecute(sql As String, db As String, Optional param As Object = Nothing) As Integer
        myCon.ChangeDatabase(db)
        ' Returns the affected-row count reported by Dapper.
        Return Dapper.SqlMapper.Execute(myCon, sql, param)
    End Function
End Module
