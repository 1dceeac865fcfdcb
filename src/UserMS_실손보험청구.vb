' Edits one settings entry, loaded from modCommon.BaseListR.실손보험청구 and saved through clsBaseList,
' plus a per-doctor flag in the doctor table. Load_Data splits each slash-delimited stored string
' into the form's controls. If the entry is in use, it fills the sprJin grid through JinRyoUse.
' Save_Data rebuilds strings of the same shapes from the controls and writes them with
' clsBaseList.Replace. It then sets doctor_etc15 to '1' or '0' for each grid row. The
' CheckedChanged handlers keep dependent controls enabled or disabled to match the choices that
' Save_Data encodes.
Option Strict Off
Option Explicit On

Imports pelnodexModCommon
Imports pelnodexModCommon.clsBaseList
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread
Imports pelnodexModCommon.PublicVar
Imports MySql.Data.MySqlClient

Public Class UserMS_실손보험청구
    Implements IMasterSetting

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        Call modComSpread.SpreadSetCursor(Me)
        txtInsName.Text = ""
        cmbInsGateWay.Items.Clear()
        txtInsIP.Text = ""
        txtInsPort.Text = ""

        ' Up to four parts: wait time, txtDaegiNum, txtykAlarm and a "1"/other flag. For example,
        ' "30/5/10/1" fills 30, 5 and 10 and checks chkIbSunapUseY.
        Dim WaitTime As String() = Split(modCommon.BaseListR.실손보험청구.ClwaitTime, "/")

        ' Every drive root name is listed so that a stored gateway drive can be matched by
        ' SelectedItem further down.
        Dim DInf As System.IO.DriveInfo() = System.IO.DriveInfo.GetDrives
        For i As Integer = 0 To DInf.Length - 1
            cmbInsGateWay.Items.Add(DInf(i).Name)
        Next

        Dim aIp As String() = Split(modCommon.BaseListR.실손보험청구.CIip, "/")
        Dim aPort As String() = Split(modCommon.BaseListR.실손보험청구.CIport, "/")
        Dim aName As String() = Split(modCommon.BaseListR.실손보험청구.CIcorpName, "/")

        Dim aSMS As String()

        ' A single-character CIsms is handled directly at the Len = 1 branch, so it is split only
        ' when it is longer.
        If Len(modCommon.BaseListR.실손보험청구.CIsms) > 1 Then
            aSMS = Split(modCommon.BaseListR.실손보험청구.CIsms, "/")
        End If

        ' A non-empty first part of CIcorpName is what turns the entry on. The rest of the fields
        ' are only read in that case.
        If aName(0) <> "" Then
            chkInsUse.Checked = True
            txtInsName.Text = aName(0)

            ' The second part picks one of the two check boxes: "0" for neither, "1" for chkUseR,
            ' "2" for chkUseT. Save_Data writes this part back as boGubun.
            If aName.Count > 1 Then
                Select Case aName(1)
                    Case "0"
                        chkUseR.Checked = False
                        chkUseT.Checked = False
                    Case "1"
                        chkUseR.Checked = True
                    Case "2"
                        chkUseT.Checked = True
                End Select
            Else
                chkUseR.Enabled = False
                chkUseT.Enabled = False
                chkUseR.Checked = False
                chkUseT.Checked = False
            End If

            ' CIip is either the IP alone, with the drive kept in CIGWdrive, or "drive/ip". In the
            ' two-part form, CIGWdrive holds the txtHPintroduction text instead. Any other part
            ' count leaves these fields as cleared above.
            Select Case aIp.Count
                Case 1
                    cmbInsGateWay.SelectedItem = modCommon.BaseListR.실손보험청구.CIGWdrive
                    txtInsIP.Text = modCommon.BaseListR.실손보험청구.CIip
                    txtHPintroduction.Text = ""
                Case 2
                    cmbInsGateWay.SelectedItem = aIp(0)
                    txtInsIP.Text = aIp(1)
                    txtHPintroduction.Text = modCommon.BaseListR.실손보험청구.CIGWdrive
            End Select

            ' The port string is "port/SMS option/socket port/basic amount". For example,
            ' "9000/2/20101/15000" fills port 9000, checks chkSMS2, sets socket port 20101 and
            ' shows "15,000".
            txtInsPort.Text = aPort(0)

            If aPort.Count > 1 Then
                Select Case aPort(1)
                    Case "1"
                        chkSMS1.Checked = True
                    Case "2"
                        chkSMS2.Checked = True
                    Case "3"
                        chkSMS3.Checked = True
                End Select
            End If

            Dim iSPort As Integer
            Dim iBasicKumak As Double

            ' A missing third or fourth part falls back to 20101 and 10000 respectively.
            If aPort.Length > 2 AndAlso aPort(2) IsNot Nothing Then
                iSPort = Val(aPort(2))
            Else
                iSPort = 20101
            End If

            If aPort.Length > 3 AndAlso aPort(3) IsNot Nothing Then
                iBasicKumak = Val(aPort(3))
            Else
                iBasicKumak = 10000
            End If

            ' "#,###" adds thousands separators. txtBasicKumak_Leave reapplies this format, and
            ' Save_Data strips the commas again before Val.
            txtBasicKumak.Text = Format(iBasicKumak, "#,###")
            txtSocketPort.Text = iSPort

            ' The SMS codes are 1 = chkSMSJupsu, 2 = chkSMSSunap, 3 = chkSMSDirect, 4 = Jupsu with
            ' chkSMSDBadd, and 5 = Sunap with chkSMSDBadd. txtBasicKumak is enabled only for the
            ' Sunap codes, matching chkSMSSunap_CheckedChanged.
            If Len(modCommon.BaseListR.실손보험청구.CIsms) = 1 Then

                If modCommon.BaseListR.실손보험청구.CIsms = "1" Then

                    chkSMSJupsu.Checked = True
                    chkSMSDBadd.Checked = False
                    txtBasicKumak.Enabled = False

                ElseIf modCommon.BaseListR.실손보험청구.CIsms = "2" Then

                    chkSMSSunap.Checked = True
                    chkSMSDBadd.Checked = False
                    txtBasicKumak.Enabled = True

                ElseIf modCommon.BaseListR.실손보험청구.CIsms = "3" Then

                    chkSMSDirect.Checked = True
                    chkSMSDBadd.Checked = False
                    txtBasicKumak.Enabled = False

                ElseIf modCommon.BaseListR.실손보험청구.CIsms = "4" Then

                    chkSMSJupsu.Checked = True
                    chkSMSDBadd.Checked = True
                    txtBasicKumak.Enabled = False

                ElseIf modCommon.BaseListR.실손보험청구.CIsms = "5" Then

                    chkSMSSunap.Checked = True
                    chkSMSDBadd.Checked = True
                    txtBasicKumak.Enabled = True

                End If

            Else

                ' In the longer form, the first part carries the same 1–5 code. The remaining
                ' parts are doctor codes, which this method does not read because the grid gets
                ' its checks from doctor_etc15.
                Select Case aSMS(0)

                    Case "1"

                        chkSMSJupsu.Checked = True
                        chkSMSDBadd.Checked = False
                        txtBasicKumak.Enabled = False

                    Case "2"

                        chkSMSSunap.Checked = True
                        chkSMSDBadd.Checked = False
                        txtBasicKumak.Enabled = True

                    Case "3"

                        chkSMSDirect.Checked = True
                        chkSMSDBadd.Checked = False
                        txtBasicKumak.Enabled = False

                    Case "4"

                        chkSMSJupsu.Checked = True
                        chkSMSDBadd.Checked = True
                        txtBasicKumak.Enabled = False

                    Case "5"

                        chkSMSSunap.Checked = True
                        chkSMSDBadd.Checked = True
                        txtBasicKumak.Enabled = True

                End Select

            End If

            txtWaitTime.Text = WaitTime(0)

            ' The count of parts decides how many of the optional fields are filled. The
            ' chkIbSunapUseY/N flag is read only when all four parts are present.
            Select Case WaitTime.Count
                Case 1
                    txtDaegiNum.Text = ""
                    txtykAlarm.Text = ""
                Case 2
                    txtDaegiNum.Text = WaitTime(1)
                    txtykAlarm.Text = ""
                Case 3
                    txtDaegiNum.Text = WaitTime(1)
                    txtykAlarm.Text = WaitTime(2)
                Case 4
                    txtDaegiNum.Text = WaitTime(1)
                    txtykAlarm.Text = WaitTime(2)

                    If WaitTime(3) = "1" Then
                        chkIbSunapUseY.Checked = True
                    Else
                        chkIbSunapUseN.Checked = True
                    End If
            End Select
        Else
            chkUseR.Enabled = False
            chkUseT.Enabled = False
            chkUseR.Checked = False
            chkUseT.Checked = False
        End If

        ' Setting chkInsUse above may already have run its handler and filled the grid. JinRyoUse
        ' resets RowCount, so calling it again here only refills the same rows.
        If chkInsUse.Checked Then
            JinRyoUse()
        Else
            sprJin.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Lists doctors active today. Their doctor_ymd is today or earlier, and either doctor_jungji
    ''' is empty or it is today or later. Dates are compared as yyyymmdd text. rsCount is the grid
    ''' row being filled. An empty result leaves the grid as it was.
    ''' </summary>
    Private Sub JinRyoUse()
        Dim rsCount As Integer = 0
        Dim strSQL As String = " SELECT doctor_myung, doctor_code, doctor_kwamok, doctor_name, doctor_etc15 
                 FROM doctor WHERE (( doctor_jungji = '' AND doctor_ymd <= DATE_FORMAT(now(), '%Y%m%d') ) OR ( doctor_jungji <> '' 
                 And doctor_ymd <= DATE_FORMAT(Now(), '%Y%m%d') AND doctor_jungji >= DATE_FORMAT(now(), '%Y%m%d')))
                 ORDER BY doctor_myung ASC "
        Dim DR As DataTable = modCommon.My_SELECT(modCommon.myCon, strSQL, WSREC.DBDir)

        If DR.Rows.Count <> 0 Then

            With sprJin.Sheets(0)
                .RowCount = DR.Rows.Count

                For Each Dtr As DataRow In DR.Rows
                    ' A doctor_etc15 of "1" or empty shows as checked and "0" as unchecked. Any
                    ' other value leaves the cell untouched.
                    If Dtr("doctor_etc15") = "1" Or Dtr("doctor_etc15") = "" Then
                        CellX(sprJin.Sheets(0), rsCount, "C").Value = True
                    ElseIf Dtr("doctor_etc15") = "0" Then
                        CellX(sprJin.Sheets(0), rsCount, "C").Value = False
                    End If
                    CellX(sprJin.Sheets(0), rsCount, "코드").Value = Dtr("doctor_code")
                    ' The subject code is prefixed with "16" before the lookup, so doctor_kwamok
                    ' "01" is looked up as kt_code "1601".
                    CellX(sprJin.Sheets(0), rsCount, "진료과목").Value = ktNameSeek("16" & Dtr("doctor_kwamok"), "kt")
                    CellX(sprJin.Sheets(0), rsCount, "의사명").Value = Dtr("doctor_name")
                    rsCount += 1
                Next
            End With

        End If
    End Sub
    ''' <summary>
    ''' Returns the trimmed kt_myung of the first matching row, or "" when nothing matches. Only
    ''' KtCode is escaped; tableNm is placed into the SQL as given.
    ''' </summary>
    Public Function ktNameSeek(KtCode As String, Optional tableNm As String = "kt") As String
        Dim SelectSTR As String = " SELECT kt_myung FROM " & tableNm
        SelectSTR += " WHERE kt_code =  '" & MySqlHelper.EscapeString(KtCode & "") & "' "

        Dim DR As DataTable = modCommon.My_SELECT(modCommon.myCon, SelectSTR, WSREC.DBDir)

        If DR.Rows.Count = 0 Then
            ktNameSeek = ""
        Else
            ktNameSeek = Trim(DR.Rows(0)("kt_myung") & "")
        End If
    End Function

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        Dim boName As String = Trim(txtInsName.Text)
        Dim boGubun As String
        ' chkUseR takes priority over chkUseT. When the entry is off, the part is "0", as
        ' Load_Data expects.
        If chkInsUse.Checked = True Then
            If chkUseR.Checked = True Then
                boGubun = "1"
            ElseIf chkUseT.Checked = True Then
                boGubun = "2"
            End If
        Else
            boGubun = "0"
        End If
        Dim boValue1 As String = boName & "/" & boGubun
        ' Written in the two-part "drive/ip" form, which Load_Data reads in its Case 2 branch.
        Dim boValue2 As String = modCommon.SqlString(cmbInsGateWay.SelectedItem) & "/" & txtInsIP.Text
        Dim boValue3 As String = txtInsPort.Text
        Dim strjs As String
        Dim strjuman As String
        Dim EnamDae As String
        Dim EnamDae2 As String

        Dim SocketPort As Integer

        If txtSocketPort.Text = "" Then
            SocketPort = Val(txtSocketPort.Text)
        Else
            SocketPort = Val(txtSocketPort.Text)
        End If
        ' Encodes the same 1–5 SMS code that Load_Data decodes. chkSMSDirect gives "3" whatever
        ' chkSMSDBadd is, which is why its handler clears and disables chkSMSDBadd.
        If chkSMSJupsu.Checked = True AndAlso chkSMSDBadd.Checked = False Then
            EnamDae2 = "1"
        ElseIf chkSMSSunap.Checked = True AndAlso chkSMSDBadd.Checked = False Then
            EnamDae2 = "2"
        ElseIf chkSMSDirect.Checked = True Then
            EnamDae2 = "3"
        ElseIf chkSMSJupsu.Checked = True AndAlso chkSMSDBadd.Checked = True Then
            EnamDae2 = "4"
        ElseIf chkSMSSunap.Checked = True AndAlso chkSMSDBadd.Checked = True Then
            EnamDae2 = "5"
        End If

        Dim BasicKumak As Double

        ' The basic amount is kept only when chkSMSSunap is checked; otherwise it stays 0. A blank
        ' or zero entry is saved as 10000, the same default Load_Data uses.
        If chkSMSSunap.Checked = True Then
            BasicKumak = Val(Strings.Replace(txtBasicKumak?.Text, ",", ""))

            If BasicKumak = 0 Then BasicKumak = 10000
        End If

        If chkSMS1.Checked = True Then
            EnamDae = "1"
        ElseIf chkSMS2.Checked = True Then
            EnamDae = "2"
        ElseIf chkSMS3.Checked = True Then
            EnamDae = "3"
        End If

        Dim EnamDaer As String

        ' Built in the same order Load_Data splits: port, SMS option, socket port, amount. For
        ' example, "9000/2/20101/15000".
        EnamDaer = boValue3 & "/" & EnamDae & "/" & SocketPort & "/" & BasicKumak
        With sprJin.Sheets(0)
            ' Checked doctor codes are collected in grid order, each followed by "/", for example
            ' "D01/D03/". strjs then becomes "2/D01/D03/" with the SMS code in front.
            For X As Integer = 0 To .RowCount - 1
                If CellX(sprJin.Sheets(0), X, "C").Value = True Then
                    strjuman = strjuman + (CellX(sprJin.Sheets(0), X, "코드").Value & "/")
                End If
            Next
        End With
        strjs = EnamDae2 & "/" & strjuman
        Dim strHPintro As String = txtHPintroduction.Text

        Dim iByeYak As String

        If chkIbSunapUseY.Checked = True Then
            iByeYak = "1"
        Else
            iByeYak = "0"
        End If

        ' Same four-part shape that Load_Data splits from ClwaitTime, with "1" or "0" for the
        ' chkIbSunapUseY flag.
        Dim strResult As String = txtWaitTime.Text & "/" & txtDaegiNum.Text & "/" & txtykAlarm.Text & "/" & iByeYak

        Dim aCoCode As String()
        Dim ICo As Integer
        Dim strSQL As String

        If chkInsUse.Checked = True Then
            Call clsBaseList.Replace("실손보험청구", "CInsurance", boValue1, strHPintro, boValue2, EnamDaer, strjs, strResult, Nothing)

            ' aCoCode holds the checked codes in grid order, with a trailing empty element from
            ' the final "/". Walking the rows in the same order, each row whose code equals the
            ' next pending checked code gets '1' and advances ICo. Every other row gets '0'. The
            ' updates use the same active-doctor date filter as JinRyoUse.
            aCoCode = Split(strjuman, "/")

            With sprJin.Sheets(0)
                For iNum As Integer = 0 To .RowCount - 1
                    If aCoCode(ICo) = CellX(sprJin.Sheets(0), iNum, "코드").Value Then
                        strSQL = String.Format(" UPDATE doctor SET doctor_etc15 = '1' 
                             WHERE doctor_code = '{0}' AND 
                             (( doctor_jungji = '' AND doctor_ymd <= DATE_FORMAT(now(), '%Y%m%d')) OR (doctor_jungji <> '' 
                             And doctor_ymd <= DATE_FORMAT(Now(), '%Y%m%d') AND doctor_jungji >= DATE_FORMAT(now(), '%Y%m%d'))) ", MySqlHelper.EscapeString(aCoCode(ICo) & ""))
                        modCommon.My_EXECUTE(modCommon.myCon, strSQL, WSREC.DBDir)
                        ICo = ICo + 1
                    Else
                        strSQL = String.Format(" UPDATE doctor SET doctor_etc15 = '0' 
                             WHERE doctor_code = '{0}' AND 
                             (( doctor_jungji = '' AND doctor_ymd <= DATE_FORMAT(now(), '%Y%m%d')) OR (doctor_jungji <> '' 
                             And doctor_ymd <= DATE_FORMAT(Now(), '%Y%m%d') AND doctor_jungji >= DATE_FORMAT(now(), '%Y%m%d'))) ", MySqlHelper.EscapeString(CellX(sprJin.Sheets(0), iNum, "코드").Value & ""))
                        modCommon.My_EXECUTE(modCommon.myCon, strSQL, WSREC.DBDir)
                    End If
                Next
            End With

        Else
            ' Turning the entry off removes the stored settings but leaves doctor_etc15 values
            ' unchanged.
            Call clsBaseList.Delete("실손보험청구", "CInsurance")
        End If
    End Sub

    ''' <summary>
    ''' Every input depends on chkInsUse. Checking it reloads the grid from the database, and
    ''' unchecking it empties the grid, so Save_Data then has no rows to update.
    ''' </summary>
    Private Sub chkInsUse_CheckedChanged(sender As Object, e As EventArgs) Handles chkInsUse.CheckedChanged
        Dim ICheckstate As Boolean = chkInsUse.Checked

        txtInsName.Enabled = ICheckstate
        cmbInsGateWay.Enabled = ICheckstate
        txtInsIP.Enabled = ICheckstate
        txtInsPort.Enabled = ICheckstate
        chkUseR.Enabled = ICheckstate
        chkUseT.Enabled = ICheckstate
        txtWaitTime.Enabled = ICheckstate
        txtDaegiNum.Enabled = ICheckstate
        txtykAlarm.Enabled = ICheckstate
        pnlSMS.Enabled = ICheckstate
        pnlibSunap.Enabled = ICheckstate
        txtSocketPort.Enabled = ICheckstate
        txtHPintroduction.Enabled = ICheckstate

        With sprJin.Sheets(0)

            If ICheckstate = True Then
                sprJin.Enabled = True
                JinRyoUse()
            Else
                .RowCount = 0
                sprJin.Enabled = False
            End If

        End With

    End Sub

    ''' <summary>
    ''' Clicking the "C" column header toggles all rows. If some but not all rows are unchecked, or
    ''' all are unchecked, every row becomes checked. If none are unchecked, every row becomes
    ''' unchecked. With 5 rows and 2 unchecked, clicks give all checked, then all unchecked, then
    ''' all checked.
    ''' </summary>
    Private Sub sprJin_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprJin.CellClick
        If e.Button = MouseButtons.Left And e.ColumnHeader = True Then
            Dim i As Integer
            Dim nCntSelected As Integer
            With sprJin.Sheets(0)
                If e.Column = .Columns("C").Index Then
                    For i = 0 To .RowCount - 1
                        If .Cells(i, .Columns("C").Index).Value = False Then
                            nCntSelected += 1
                        End If
                    Next
                    If nCntSelected > 0 And nCntSelected <> .RowCount Then
                        For i = 0 To .RowCount - 1
                            If .Cells(i, .Columns("C").Index).Value = False Then
                                .Cells(i, .Columns("C").Index).Value = True
                            End If
                        Next
                    ElseIf nCntSelected = 0 Then
                        For i = 0 To .RowCount - 1
                            .Cells(i, .Columns("C").Index).Value = False
                        Next
                    ElseIf nCntSelected = .RowCount Then
                        For i = 0 To .RowCount - 1
                            .Cells(i, .Columns("C").Index).Value = True
                        Next
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Direct SMS has no DB-add variant among the 1–5 codes, so chkSMSDBadd is forced off and
    ''' locked while chkSMSDirect is checked.
    ''' </summary>
    Private Sub chkSMSDirect_CheckedChanged(sender As Object, e As EventArgs) Handles chkSMSDirect.CheckedChanged
        If chkSMSDirect.Checked = True Then
            chkSMSDBadd.Checked = False
            chkSMSDBadd.Enabled = False
        Else
            chkSMSDBadd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Downloads the manual from the "manual" folder under My.Settings.DownloadUrl to the user's
    ''' desktop under the same file name. Any exception is reported with a message box instead of
    ''' being raised.
    ''' </summary>
    Private Sub btnManual_Click(sender As Object, e As EventArgs) Handles btnManual.Click

        Try

            Dim FileName As String = "[메디홈] 설치 및 사용방법.pptx"
            Dim folderPath As String

            folderPath = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

            Dim strPath As String = String.Format("{0}/[메디홈] 설치 및 사용방법.pptx", folderPath)

            modCommon.IxneNex_HTTPDownLoad(String.Format("{0}/manual/{1}", My.Settings.DownloadUrl, FileName), strPath)

        Catch ex As Exception
            Call modCommon.Msg("★★★ 해당 파일이 존재하지않아 불러올수 없습니다 ★★★", MessageBoxButtons.OK, 1, "")
        End Try

    End Sub

    ''' <summary>
    ''' The basic amount applies only to the Sunap codes 2 and 5, so the text box follows
    ''' chkSMSSunap.
    ''' </summary>
    Private Sub chkSMSSunap_CheckedChanged(sender As Object, e As EventArgs) Handles chkSMSSunap.CheckedChanged

        If chkSMSSunap.Checked = True Then
            txtBasicKumak.Enabled = True
        Else
            txtBasicKumak.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Removes commas and, if the remaining text is numeric, reformats it with separators; "15000"
    ''' becomes "15,000". Non-numeric text is left without its commas.
    ''' </summary>
    Private Sub txtBasicKumak_Leave(sender As Object, e As EventArgs) Handles txtBasicKumak.Leave

        If txtBasicKumak.Text <> "" Then
            txtBasicKumak.Text = Strings.Replace(txtBasicKumak.Text, ",", "")

            If IsNumeric(txtBasicKumak.Text) Then
                txtBasicKumak.Text = Format(Val(txtBasicKumak.Text), "#,###")
            End If

        End If

    End Sub

End Class
