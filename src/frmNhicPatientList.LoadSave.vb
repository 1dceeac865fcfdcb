' Runs the health insurance patient survey screen. Each action reads the site combo, the
' inpatient/outpatient option and the two date pickers. From these it builds a two-character site
' code, a patient type of "1" or "2", and two yyyyMMdd strings, then works on inhiclist for type 1
' or wnhiclist for type 2. Loading creates the table when it is absent, asks before replacing rows
' already stored for the period, rebuilds them site by site through DataAdd and shows them in the
' matching grid. Saving and printing first write the grid's edited cells back row by row, keyed on
' nl_auto, and then redisplay; printing goes on to paper, Excel or text output.
Imports pelnodexModCommon
Imports MySql.Data.MySqlClient

Partial Public Class frmNhicPatientList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Builds the summary for the chosen period and patient type, then displays it. Existing rows
    ''' are replaced only after the user confirms. If the user declines, nothing is deleted or
    ''' added, but the stored rows are still displayed.
    ''' </summary>
    Private Sub nhicLoad()

        Dim sSaup As String
        Dim sWeibgu As String
        Dim sSymd As String
        Dim sEymd As String
        Dim vDelYn As Integer

        Dim rData() As String
        Dim i As Integer
        Dim gSaup As String
        Dim sGwamok As String
        Dim sYoyangNo As String

        gSaup = ""
        sYoyangNo = ""

        ' This message is set for the whole load and cleared again at the end of the method.
        LogoutTimerMessage = "건강보험 환자 조사표 조회 중입니다.."

        ' The site code is the first two characters of the combo text. For example, "03 ..." gives
        ' "03". Text whose leading value is not at least 1 becomes "00", which the delete and
        ' existence queries treat as "all sites" by leaving out the nl_saup filter.
        sSaup = Strings.Left(Trim(cmbSaup.Text), 2)
        If Val(sSaup) < 1 Then sSaup = "00"

        If OptIb.Checked = True Then
            sWeibgu = "1"
        Else
            sWeibgu = "2"
        End If

        ' Both dates are fixed-width yyyyMMdd strings, so the plain string comparison below orders
        ' them the same way as the dates themselves.
        sSymd = Format(dtpSym.Value, "yyyyMMdd")
        sEymd = Format(dtpEym.Value, "yyyyMMdd")


        If Trim(sSymd) > Trim(sEymd) Then

            Msg("시작일자가 종료일자 보다 더 큽니다.!!", MessageBoxButtons.OK, 1, "")

        Else

            ' The summary table for the chosen patient type is created here only when it does not
            ' exist yet, before any existence check or delete below.
            If Not TableExist(myCon, "", WSREC.DBDir, If(Trim(sWeibgu) = "1", "inhiclist", "wnhiclist"), False) Then
                Call nhicTableCreate(sWeibgu)
            End If
            pnlTop.Enabled = False

            ' The care institution number is looked up only for a single site; with "00" it stays
            ' empty for the display routines.
            sYoyangNo = ""

            If Val(sSaup) > 0 Then

                sYoyangNo = WKSREC(sSaup).Yoyangno

            End If

            ' The value 6 equals vbYes, so when no rows exist for the period the rebuild goes
            ' ahead without asking. Otherwise the user's Yes/No answer replaces this value.
            vDelYn = 6

            If dataExist(sSaup, sWeibgu, sSymd, sEymd) = True Then
                vDelYn = Msg("해당기간의 집계자료가 존재합니다.!!" & vbCrLf & "재 집계 하시겠습니까?", MessageBoxButtons.YesNo, 1, "")
            End If

            If vDelYn = vbYes Then

                ' Old rows for the period are removed before DataAdd inserts new ones, so a
                ' rebuild does not leave two copies of the same period.
                nhicDelete(sSaup, sWeibgu, sSymd, sEymd)

                ' saupSeek returns either the single chosen site at index 1 or every combo entry's
                ' code. The loop reads indexes 1 through UBound, and a Nothing result gives an
                ' upper bound of 0, so the loop body never runs.
                rData = saupSeek(sSaup)

                For i = 1 To If(rData Is Nothing, 0, UBound(rData))

                    gSaup = rData(i)

                    ' Per-site value passed to DataAdd. It starts as "0" and becomes "1" when the
                    ' site's kSetup10 is "M". It then becomes "2" if kSetup4 is "Y", or "3" if
                    ' instead WSREC.HanLocalYn is set; the other settings leave it at "0".
                    sGwamok = CStr(0)

                    If UCase(WKSREC(gSaup).kSetup10) = "M" Then

                        sGwamok = "1"

                        If UCase(WKSREC(gSaup).kSetup4) = "Y" Then
                            sGwamok = "2"
                        ElseIf WSREC.HanLocalYn Then
                            sGwamok = "3"
                        End If

                    End If

                    DataAdd(gSaup, sWeibgu, sSymd, sEymd, sGwamok)

                Next

            End If

            ' Display runs whether or not a rebuild happened, using the single-site code and
            ' institution number gathered above.
            If Trim(sWeibgu) = "1" Then
                ibwonDisplay(sSaup, sYoyangNo, sSymd, sEymd)
            Else
                wereDisplay(sSaup, sYoyangNo, sSymd, sEymd)
            End If

        End If

        pnlTop.Enabled = True

        LogoutTimerMessage = ""



    End Sub

    ''' <summary>
    ''' Writes the edited cells of the visible grid back to its table, then reloads the grid from
    ''' the database. Any exception is shown as a message and the panel is re-enabled, so a failed
    ''' save does not leave the form locked.
    ''' </summary>
    Private Sub nhicSave()

        Dim sSaup As String
        Dim sWeibgu As String
        Dim sSymd As String
        Dim sEymd As String
        Dim sYoyangNo As String

        sSaup = Strings.Left(Trim(cmbSaup.Text), 2)
        If Val(sSaup) < 1 Then sSaup = "00"
        pnlTop.Enabled = False

        Try

            If OptIb.Checked = True Then
                sWeibgu = "1"
            Else
                sWeibgu = "2"
            End If


            sSymd = Format(dtpSym.Value, "yyyyMMdd")
            sEymd = Format(dtpEym.Value, "yyyyMMdd")

            ' An inverted range stops before any write, moves focus to the end date and re-enables
            ' the panel, because this return skips the enabling at the end.
            If Trim(sSymd) > Trim(sEymd) Then

                Msg("시작일자가 종료일자 보다 더 큽니다.!!", MessageBoxButtons.OK, 1, "")
                dtpEym.Focus()
                pnlTop.Enabled = True
                Return

            End If

            sYoyangNo = ""

            If Val(sSaup) > 0 Then

                sYoyangNo = WKSREC(sSaup).Yoyangno

            End If

            If Trim(sWeibgu) = "1" Then

                ' An empty grid has nothing to save, so the method leaves quietly with no message,
                ' unlike nhicPrint.
                If sprIbList.Sheets(0).RowCount = 0 Then

                    pnlTop.Enabled = True
                    Exit Sub

                End If

                Call ibwonSave()
                ibwonDisplay(sSaup, sYoyangNo, sSymd, sEymd)

            Else


                If sprWeList.Sheets(0).RowCount = 0 Then

                    pnlTop.Enabled = True
                    Exit Sub

                End If

                Call wereSave()
                wereDisplay(sSaup, sYoyangNo, sSymd, sEymd)

            End If

            pnlTop.Enabled = True

        Catch ex As Exception

            Msg(ex.Message, MessageBoxButtons.OK, 1, "")
            pnlTop.Enabled = True

        End Try

    End Sub

    ''' <summary>
    ''' gubun selects the output: 0 calls PaperPrint, 1 calls ExcelPrint, 2 calls TextPrint, and any
    ''' other value only saves and redisplays. Grid edits are always saved and reloaded first, so
    ''' the output reflects what the user last typed.
    ''' </summary>
    Private Sub nhicPrint(gubun As Integer)

        Dim sSaup As String
        Dim sWeibgu As String
        Dim sSymd As String
        Dim sEymd As String
        Dim sYoyangNo As String

        ' Unlike load and save, this reads SelectedItem rather than Text. The same two-character
        ' rule applies, with "00" standing for all sites.
        sSaup = Strings.Left(Trim(cmbSaup.SelectedItem), 2)
        If Val(sSaup) < 1 Then sSaup = "00"


        If OptIb.Checked = True Then
            sWeibgu = "1"
        Else
            sWeibgu = "2"
        End If


        sSymd = Format(dtpSym.Value, "yyyyMMdd")
        sEymd = Format(dtpEym.Value, "yyyyMMdd")

        ' This check runs before pnlTop is disabled, so exiting here needs no re-enable.
        If Trim(sSymd) > Trim(sEymd) Then

            Msg("시작일자가 종료일자 보다 더 큽니다.!!", MessageBoxButtons.OK, 1, "")
            dtpEym.Focus()
            Exit Sub

        End If

        pnlTop.Enabled = False

        sYoyangNo = ""

        If Val(sSaup) > 0 Then

            sYoyangNo = WKSREC(sSaup).Yoyangno

        End If

        If Trim(sWeibgu) = "1" Then

            ' Printing an empty grid is refused with a message, while nhicSave returns silently in
            ' the same case.
            If sprIbList.Sheets(0).RowCount = 0 Then

                Msg("집계된 자료가 없습니다.!!", MessageBoxButtons.OK, 1, "")
                pnlTop.Enabled = True
                Exit Sub

            End If

            Call ibwonSave()
            ibwonDisplay(sSaup, sYoyangNo, sSymd, sEymd)

            pnlTop.Enabled = True

        Else


            If sprWeList.Sheets(0).RowCount = 0 Then

                Msg("집계된 자료가 없습니다.!!", MessageBoxButtons.OK, 1, "")
                pnlTop.Enabled = True
                Exit Sub

            End If

            Call wereSave()
            wereDisplay(sSaup, sYoyangNo, sSymd, sEymd)

        End If

        ' The nhiclist folder under the startup path is made sure to exist before any output
        ' routine is called.
        Call directoryCheck()

        ' PaperPrint and ExcelPrint receive the patient type as the number 1 or 2, while TextPrint
        ' receives the string form along with the date range.
        Select Case gubun

            Case 0

                If Trim(sWeibgu) = "1" Then
                    Call PaperPrint(sSaup, 1, False)
                Else
                    Call PaperPrint(sSaup, 2, False)
                End If

            Case 1

                If Trim(sWeibgu) = "1" Then
                    ExcelPrint(sSaup, 1)
                Else
                    ExcelPrint(sSaup, 2)
                End If
            Case 2

                Call TextPrint(sSaup, sWeibgu, sSymd, sEymd)

        End Select

        pnlTop.Enabled = True

    End Sub

    ''' <summary>
    ''' Dir with vbDirectory returns an empty string when the folder is not found, and only then is
    ''' the folder created.
    ''' </summary>
    Private Sub directoryCheck()

        Dim vPath As String

        vPath = Application.StartupPath & "\nhiclist"
        If Dir(vPath, vbDirectory) = "" Then

            Call MkDir(vPath)

        End If

    End Sub

    ''' <summary>
    ''' Turns Nothing into an empty string and otherwise escapes the value with
    ''' MySqlHelper.EscapeString. Every caller places the result between single quotes inside a
    ''' literal SQL statement.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String

        If value Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(value)

    End Function

    ''' <summary>
    ''' Issues one UPDATE per inpatient grid row, matching the row on the nl_auto value kept in the
    ''' hidden Auto column. Cells are found by header name, so renaming a grid column breaks the
    ''' lookup.
    ''' </summary>
    Private Sub ibwonSave()


        Dim i As Integer
        Dim vAuto As Integer
        Dim vIlyun As Integer
        Dim sql As String
        Dim Age As String
        Dim Juso As String
        Dim Sanghae As String
        Dim JuSusul As String
        Dim BuSusul As String
        Dim Kyulkwa As String
        Dim Toyak As String
        Dim Ibwon As String
        Dim doYn As String
        Dim [Type] As String
        Dim InPurpose As String
        Dim yconsult As String
        Dim adl1 As String
        Dim adl2 As String
        Dim adl3 As String
        Dim adl4 As String

        With sprIbList.Sheets(0)

            For i = 0 To .RowCount - 1

                ' A non-numeric serial number is stored as 0 rather than failing the row.
                vIlyun = 0
                If IsNumeric(.Cells(i, .Columns("일련번호").Index).Value) Then
                    vIlyun = CLng(.Cells(i, .Columns("일련번호").Index).Value)
                End If

                ' Auto is read through CDbl before CInt, so a numeric text such as "15.0" becomes
                ' 15. A missing or non-numeric value gives 0, which matches no row of a table
                ' created by nhicTableCreate, whose AUTO_INCREMENT keys start above 0 by default.
                vAuto = 0
                If IsNumeric(.Cells(i, .Columns("Auto").Index).Value) Then
                    vAuto = CInt(CDbl(.Cells(i, .Columns("Auto").Index).Value))
                End If

                Age = Trim(.Cells(i, .Columns("연령").Index).Value)
                Juso = Trim(GetStr(.Cells(i, .Columns("주소").Index).Value, 0))
                ' Code-plus-text cells keep only their leading code. For example, Strings.Left("12
                ' abc", 2) gives "12" for the injury field, and the single-character fields keep
                ' just the first character.
                Sanghae = Strings.Left(.Cells(i, .Columns("상해외인").Index).Value, 2)
                JuSusul = Trim(.Cells(i, .Columns("주수술분류기호").Index).Value)
                BuSusul = Trim(.Cells(i, .Columns("부수술분류번호").Index).Value)
                Kyulkwa = Strings.Left(.Cells(i, .Columns("치료결과").Index).Value, 1)
                Toyak = Strings.Left(.Cells(i, .Columns("퇴원형태").Index).Value, 1)
                Ibwon = Strings.Left(.Cells(i, .Columns("입원경로").Index).Value, 1)
                doYn = Strings.Left(.Cells(i, .Columns("내원경위").Index).Value, 1)
                [Type] = Trim(.Cells(i, .Columns("비고").Index).Value)
                ' The cell under 양방협진 is written to nl_yconsult, and the one under 양방협진목적 to
                ' nl_yconsultpurpose, as the UPDATE below shows.
                InPurpose = Strings.Left(.Cells(i, .Columns("양방협진").Index).Value, 1)
                yconsult = Strings.Left(.Cells(i, .Columns("양방협진목적").Index).Value, 1)
                adl1 = Strings.Left(.Cells(i, .Columns("식사하기").Index).Value, 1)
                adl2 = Strings.Left(.Cells(i, .Columns("체위변경하기").Index).Value, 1)
                adl3 = Strings.Left(.Cells(i, .Columns("옮겨앉기").Index).Value, 1)
                adl4 = Strings.Left(.Cells(i, .Columns("화장실사용하기").Index).Value, 1)

                ' Numeric fields go in unquoted; every text field passes through SqlText inside
                ' quotes. The columns match those created for inhiclist in nhicTableCreate.
                sql = " UPDATE inhiclist SET "

                sql = sql & " nl_ilyun = " & vIlyun & ", "
                sql = sql & " nl_age = '" & SqlText(Age) & "', "
                sql = sql & " nl_juso = '" & SqlText(Juso) & "', "
                sql = sql & " nl_sanghae = '" & SqlText(Sanghae) & "', "
                sql = sql & " nl_fsusulcode = '" & SqlText(JuSusul) & "', "
                sql = sql & " nl_lsusulcode = '" & SqlText(BuSusul) & "', "
                sql = sql & " nl_kyulkwa = '" & SqlText(Kyulkwa) & "', "
                sql = sql & " nl_tetype = '" & SqlText(Toyak) & "', "
                sql = sql & " nl_ibload = '" & SqlText(Ibwon) & "', "
                sql = sql & " nl_doload = '" & SqlText(doYn) & "', "
                sql = sql & " nl_bigo = '" & SqlText([Type]) & "', "
                sql = sql & " nl_yconsult = '" & SqlText(InPurpose) & "', "
                sql = sql & " nl_yconsultpurpose = '" & SqlText(yconsult) & "', "
                sql = sql & " nl_adl1 = '" & SqlText(adl1) & "', "
                sql = sql & " nl_adl2 = '" & SqlText(adl2) & "', "
                sql = sql & " nl_adl3 = '" & SqlText(adl3) & "', "
                sql = sql & " nl_adl4 = '" & SqlText(adl4) & "' "

                sql = sql & " WHERE nl_auto = " & vAuto & " "

                My_EXECUTE(myCon, sql, WSREC.DBDir)

            Next

        End With


    End Sub

    ''' <summary>
    ''' Writes back the outpatient grid the same way as ibwonSave, with one UPDATE per row keyed on
    ''' nl_auto, but only for the serial number, age, address, injury code, the two surgery codes
    ''' and the remark.
    ''' </summary>
    Private Sub wereSave()


        Dim i As Integer
        Dim vAuto As Integer
        Dim vIlyun As Integer
        Dim sql As String
        Dim Age As String
        Dim Juso As String
        Dim Sanghae As String
        Dim JuSusul As String
        Dim BuSusul As String
        Dim [Type] As String

        With sprWeList.Sheets(0)

            For i = 0 To .RowCount - 1

                vIlyun = 0
                If IsNumeric(.Cells(i, .Columns("일련번호").Index).Value) Then
                    vIlyun = CLng(.Cells(i, .Columns("일련번호").Index).Value)
                End If

                vAuto = 0
                If IsNumeric(.Cells(i, .Columns("Auto").Index).Value) Then
                    vAuto = CInt(CDbl(.Cells(i, .Columns("Auto").Index).Value))
                End If

                Age = Trim(.Cells(i, .Columns("연령").Index).Value)
                Juso = Trim(GetStr(.Cells(i, .Columns("주소").Index).Value, 0))
                Sanghae = Strings.Left(.Cells(i, .Columns("상해외인").Index).Value, 2)
                JuSusul = Trim(.Cells(i, .Columns("주수술분류기호").Index).Value)
                BuSusul = Trim(.Cells(i, .Columns("부수술분류번호").Index).Value)
                ' The remark goes through GetStr here, while ibwonSave uses Trim on the raw cell
                ' value.
                [Type] = GetStr(.Cells(i, .Columns("비고").Index).Value, 0)

                sql = " UPDATE wnhiclist SET "

                sql = sql & " nl_ilyun = " & vIlyun & ", "
                sql = sql & " nl_age = '" & SqlText(Age) & "', "
                sql = sql & " nl_juso = '" & SqlText(Juso) & "', "
                sql = sql & " nl_sanghae = '" & SqlText(Sanghae) & "', "
                sql = sql & " nl_fsusulcode = '" & SqlText(JuSusul) & "', "
                sql = sql & " nl_lsusulcode = '" & SqlText(BuSusul) & "', "
                sql = sql & " nl_bigo = '" & SqlText([Type]) & "' "

                sql = sql & " WHERE nl_auto = " & vAuto & " "

                My_EXECUTE(myCon, sql, WSREC.DBDir)

            Next

        End With

    End Sub

    ''' <summary>
    ''' Drops the table for the given patient type if it exists and creates it again empty, so any
    ''' stored summary rows for that type are lost. nl_auto is the AUTO_INCREMENT primary key that
    ''' both save routines use to find rows.
    ''' </summary>
    Private Sub nhicTableCreate(Weibgu As String)

        Dim sql As String

        If Trim(Weibgu) = "1" Then

            If TableExist(myCon, "", WSREC.DBDir, "inhiclist", False) Then

                sql = " DROP TABLE inhiclist "
                My_EXECUTE(myCon, sql, WSREC.DBDir)

            End If

            ' Inpatient rows are indexed by month, site, patient type, chart, admission date and
            ' yuhyung. nl_teymd, which the delete and existence queries filter on, is not part of
            ' this index.
            sql = " CREATE TABLE inhiclist ( "
            sql = sql & " nl_auto BIGINT NOT NULL AUTO_INCREMENT, "
            sql = sql & " nl_month VARCHAR(2) NOT NULL, "
            sql = sql & " nl_saup VARCHAR(2) NOT NULL, "
            sql = sql & " nl_weibgu VARCHAR(2) NOT NULL, "
            sql = sql & " nl_chart VARCHAR(8) NOT NULL, "
            sql = sql & " nl_ibymd VARCHAR(8) NOT NULL, "
            sql = sql & " nl_yuhyung VARCHAR(2) NOT NULL, "
            sql = sql & " nl_ilyun INTEGER DEFAULT 0, "
            sql = sql & " nl_yoyangkiho VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_suname VARCHAR(50) DEFAULT '', "
            sql = sql & " nl_teymd VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_kwamok VARCHAR(2) DEFAULT '', "
            sql = sql & " nl_sex VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_birth VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_age VARCHAR(3) DEFAULT '', "
            sql = sql & " nl_post VARCHAR(6) DEFAULT '', "
            ' nl_juso is NOT NULL with no default, so every insert must supply an address, even an
            ' empty one.
            sql = sql & " nl_juso VARCHAR(200) NOT NULL, "
            sql = sql & " nl_fskcode VARCHAR(7) DEFAULT '', "
            sql = sql & " nl_lskcode VARCHAR(7) DEFAULT '', "
            sql = sql & " nl_sanghae VARCHAR(2) DEFAULT '', "
            sql = sql & " nl_fsusulcode VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_lsusulcode VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_kyulkwa VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_tetype VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_ibload VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_doload VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_type VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_bigo VARCHAR(50) DEFAULT '', "
            sql = sql & " nl_hostype VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_inpurpose VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_yconsult VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_yconsultpurpose VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_adl1 VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_adl2 VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_adl3 VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_adl4 VARCHAR(1) DEFAULT '', "
            sql = sql & " PRIMARY KEY ( nl_auto ), "
            sql = sql & " INDEX nlIndex ( nl_month, nl_saup, nl_weibgu, nl_chart, nl_ibymd, nl_yuhyung )) "

            My_EXECUTE(myCon, sql, WSREC.DBDir)

        Else

            If TableExist(myCon, "", WSREC.DBDir, "wnhiclist", False) Then

                sql = " DROP TABLE wnhiclist "
                My_EXECUTE(myCon, sql, WSREC.DBDir)

            End If

            ' Outpatient rows use a single nl_ymd of up to ten characters, together with jinchal,
            ' in place of the inpatient admission and discharge dates. The delete and existence
            ' checks compare nl_ymd against the eight-character start and end strings.
            sql = " CREATE TABLE wnhiclist ( "
            sql = sql & " nl_auto BIGINT NOT NULL AUTO_INCREMENT, "
            sql = sql & " nl_month VARCHAR(2) NOT NULL, "
            sql = sql & " nl_saup VARCHAR(2) NOT NULL, "
            sql = sql & " nl_weibgu VARCHAR(2) NOT NULL, "
            sql = sql & " nl_chart VARCHAR(8) NOT NULL, "
            sql = sql & " nl_yuhyung VARCHAR(2) NOT NULL, "
            sql = sql & " nl_jinchal VARCHAR(2) NOT NULL, "
            sql = sql & " nl_ymd VARCHAR(10) NOT NULL, "
            sql = sql & " nl_ilyun INTEGER DEFAULT 0, "
            sql = sql & " nl_yoyangkiho VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_suname VARCHAR(50) DEFAULT '', "
            sql = sql & " nl_kwamok VARCHAR(2) DEFAULT '', "
            sql = sql & " nl_sex VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_birth VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_age VARCHAR(3) DEFAULT '', "
            sql = sql & " nl_post VARCHAR(6) DEFAULT '', "
            sql = sql & " nl_juso VARCHAR(200) NOT NULL, "
            sql = sql & " nl_skcode VARCHAR(7) DEFAULT '', "
            sql = sql & " nl_sanghae VARCHAR(2) DEFAULT '', "
            sql = sql & " nl_fsusulcode VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_lsusulcode VARCHAR(8) DEFAULT '', "
            sql = sql & " nl_jusa VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_toyak VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_type VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_bigo VARCHAR(50) DEFAULT '', "
            sql = sql & " nl_hostype VARCHAR(1) DEFAULT '', "
            sql = sql & " nl_inpurpose VARCHAR(1) DEFAULT '', "
            sql = sql & " PRIMARY KEY ( nl_auto ), "
            sql = sql & " INDEX nlIndex ( nl_month, nl_saup, nl_weibgu, nl_chart, nl_yuhyung, nl_jinchal, nl_ymd )) "

            My_EXECUTE(myCon, sql, WSREC.DBDir)

        End If

    End Sub

    ''' <summary>
    ''' Returns the site codes to aggregate. For a specific site, the array has length 2 and the
    ''' code sits at index 1, matching the 1-based loop in nhicLoad. For "00", each combo item's
    ''' first two characters fill indexes 0 through Count-1; an empty combo returns Nothing.
    ''' </summary>
    Private Function saupSeek(sSaup As String) As String()


        Dim i As Integer
        Dim rData() As String

        rData = Nothing

        If Val(sSaup) > 0 Then

            ReDim Preserve rData(1)
            rData(1) = sSaup

        Else

            For i = 0 To cmbSaup.Items.Count - 1

                ReDim Preserve rData(i)
                rData(i) = Strings.Left(cmbSaup.Items(i), 2)

            Next

        End If


        Return rData

    End Function

    ''' <summary>
    ''' Removes stored rows for the two period boundaries, using the same conditions as dataExist,
    ''' so a confirmed rebuild clears what the prompt reported. It always returns True and does not
    ''' check the result of My_EXECUTE.
    ''' </summary>
    Private Function nhicDelete(Saup As String, Weibgu As String, Symd As String, Eymd As String) As Boolean

        Dim sql As String

        If Trim(Weibgu) = "1" Then

            sql = " DELETE FROM inhiclist "
            ' Inpatient rows are matched on the year-month of nl_teymd. A start and an end in
            ' different months yield two six-character prefixes, and only rows in those two months
            ' are deleted.
            sql = sql & " WHERE LEFT(nl_teymd, 6) IN ('" & SqlText(Strings.Left(Symd, 6)) & "', '" & SqlText(Strings.Left(Eymd, 6)) & "' ) "

            If Trim(Saup) <> "00" Then
                sql = sql & " AND nl_saup = '" & SqlText(Saup) & "' "
            End If

            My_EXECUTE(myCon, sql, WSREC.DBDir)

        Else

            sql = " DELETE FROM wnhiclist "
            ' Outpatient rows are matched on nl_ymd being exactly the start string or exactly the
            ' end string.
            sql = sql & " WHERE nl_ymd IN ( '" & SqlText(Symd) & "', '" & SqlText(Eymd) & "' ) "

            If Trim(Saup) <> "00" Then
                sql = sql & " AND nl_saup = '" & SqlText(Saup) & "' "
            End If

            My_EXECUTE(myCon, sql, WSREC.DBDir)

        End If

        Return True

    End Function

    ''' <summary>
    ''' Reports whether any row for the period boundaries exists, for the chosen site or for all
    ''' sites when the code is "00". A missing table gives False without a query, and LIMIT 1 keeps
    ''' the probe to at most one row.
    ''' </summary>
    Private Function dataExist(Saup As String, Weibgu As String, Symd As String, Eymd As String) As Boolean

        Dim sql As String = ""
        Dim Table As DataTable

        If Trim(Weibgu) = "1" Then

            If TableExist(myCon, "", WSREC.DBDir, "inhiclist", False) Then

                sql = " SELECT * FROM inhiclist"
                sql = sql & " WHERE LEFT(nl_teymd, 6) IN ( '" & SqlText(Strings.Left(Symd, 6)) & "', '" & SqlText(Strings.Left(Eymd, 6)) & "' ) "

                If Trim(Saup) <> "00" Then
                    sql = sql & " AND nl_saup = '" & SqlText(Saup) & "' "
                End If

                sql = sql & " LIMIT 1 "

            Else
                Return False
            End If

        Else

            If TableExist(myCon, "", WSREC.DBDir, "wnhiclist", False) Then

                sql = " SELECT * FROM wnhiclist"
                sql = sql & " WHERE nl_ymd IN ( '" & SqlText(Symd) & "', '" & SqlText(Eymd) & "' ) "

                If Trim(Saup) <> "00" Then
                    sql = sql & " AND nl_saup = '" & SqlText(Saup) & "' "
                End If

                sql = sql & " LIMIT 1 "

            Else
                Return False
            End If

        End If

        Table = My_SELECT(myCon, sql, WSREC.DBDir)

        ' Only the row count is used; any returned row means the prompt to rebuild is shown.
        If Table.Rows.Count <> 0 Then
            Return True
        Else
            Return False
        End If

    End Function


End Class
