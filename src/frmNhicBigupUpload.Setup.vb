' Prepares the upload screen and checks the search state in MySQL before a list load. firstSetting
' fills the business combo, picks a default target month of March or September, and rebuilds the
' error work table named with COMNAME. selRecordSetting checks the selection and the month against
' the business's kSetup10 rule, makes sure the monthly jr/jy tables exist, works out the month's
' date range and resets the counters. buttonEnabled switches the controls on or off, and
' nlogTableInsert writes one row to the upload log.
Imports GrapeCity.Win.Spreadsheet
Imports GrapeCity.Win.Spreadsheet.Data
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model

Imports MySql.Data.MySqlClient

Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevExpress.Utils
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports DevExpress.XtraEditors
Imports pelnodexModels
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports System


Partial Public Class frmNhicBigupUpload
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    '=============================================================================
    Public Function firstSetting() As Boolean

        Call SpreadSetCursor(Me)

        ' If the combo cannot be filled, setup stops before any selection is read.
        If Not modNhicBgiupUpload.saupComboSet(cmbSaup) Then Return False

        With cmbSaup
            Dim Saup As Object = csCombo.SelectedValue(cmbSaup)

            ' Val of an empty or non-numeric selection gives 0, so no choice and a bad choice are
            ' both rejected here.
            If Val(Saup) < 1 Then
                Msg("사업자를 선택하세요.!!")
                Return False
            End If

            Dim ym As String = targetMonthSeek(Saup, Format(Now, "yyyyMMdd"))

            ' targetMonthSeek returns "yyyyMM", so "202403" formats as "2024-03" for the picker.
            dtpYm.Value = Format(Val(ym), "0000-00")

            ' The name must be set before tmpTableCreate, which builds its SQL from errorTable.
            errorTable = "biguperror" & COMNAME
            Call tmpTableCreate()

            errorLoading = False

        End With
        Return True

    End Function
    '=============================================================================

    Private Function targetMonthSeek(ByVal Saup As String, ByVal Ymd As String) As String

        Dim ym As String

        ' This is a string comparison, so months "01" to "08" give March and "09" to "12" give
        ' September. For example, 20241115 gives "202409".
        If Mid(Ymd, 5, 2) < "09" Then
            ym = "03"
        Else
            ym = "09"
        End If

        ' Any business whose kSetup10 is not "M" is always moved back to March.
        If Trim(WKSREC(Saup).kSetup10) <> "M" Then
            ym = "03"
        End If

        Return Strings.Left(Ymd, 4) & ym

    End Function

    '=============================================================================

    Private Sub tmpTableCreate()

        ' Errors are ignored so that a failed DROP, for example when the table does not exist yet,
        ' does not stop the CREATE.
        On Error Resume Next

        Dim SqlString As String = " DROP TABLE `" & errorTable & "` "

        Call My_EXECUTE(myCon, SqlString, "test")

        ' The primary key on (bel_yh, bel_yscode) allows only one error row per pair.
        SqlString = " CREATE TABLE IF NOT EXISTS `" & errorTable & "` ( 
                bel_yh VARCHAR(1) NOT NULL,
                bel_yscode VARCHAR(20) NOT NULL,
                bel_ycode VARCHAR(20) NOT NULL,
                bel_ysname VARCHAR(255) NOT NULL,
                bel_yakgu VARCHAR(1) NOT NULL,
                bel_hmcode VARCHAR(4) NOT NULL,
                PRIMARY KEY ( bel_yh, bel_yscode )) "

        Call My_EXECUTE(myCon, SqlString, "test")

        On Error GoTo 0

    End Sub

    '=============================================================================

    Private Sub btnSeek_Click(sender As Object, e As EventArgs) Handles btnSeek.Click

        Call listLoad()

    End Sub
    '=============================================================================

    Private Function targetMonthCheck(ByVal Saup As String, ByVal Ym As String) As Boolean

        ' Uses the same month rule as targetMonthSeek, so the default month always passes this
        ' check.
        If Trim(WKSREC(Saup).kSetup10) <> "M" Then
            If Mid(Ym, 5, 2) <> "03" Then
                Msg("의원급 요양기관은 3월만 조회 할 수 있습니다.!!")
                Return False
            End If
        Else
            If Mid(Ym, 5, 2) <> "03" AndAlso Mid(Ym, 5, 2) <> "09" Then
                Msg("병원급 요양기관은 3월, 9월만 조회 할 수 있습니다.!!")
                Return False
            End If
        End If

        Return True

    End Function
    '=============================================================================

    Private Function selRecordSetting(ByRef oselR As selectRecord) As Boolean

        ' oselR is reset first. Because it is ByRef, every early Return False leaves the caller a
        ' partly filled record.
        oselR.Initialize()

        With cmbSaup
            oselR.Saup = csCombo.SelectedValue(cmbSaup)
            If Val(oselR.Saup) < 1 Then
                Msg("사업자를 선택하세요.!!")
                Return False
            End If
        End With

        oselR.Ym = Format(dtpYm.Value, "yyyyMM")

        If Not targetMonthCheck(oselR.Saup, oselR.Ym) Then Return False

        oselR.isYH = False

        If WSREC.HanbangYn = True Then

            oselR.isYH = True

        End If

        ' For Ym "202403" the table names are jr202403 and jy202403.
        oselR.jrTbl = "jr" & oselR.Ym
        oselR.jyTbl = "jy" & oselR.Ym

        ' Only a kSetup10 of "L" with HanbangYn set makes exactly one of onlyHanbang or
        ' onlyYangbang true, chosen by kSetup11.
        If UCase(WKSREC(oselR.Saup).kSetup10) = "L" And WSREC.HanbangYn = True Then
            oselR.onlyHanbang = IIf(UCase(WKSREC(oselR.Saup).kSetup11) = "Y", True, False)
            oselR.onlyYangbang = IIf(UCase(WKSREC(oselR.Saup).kSetup11) <> "Y", True, False)
        End If

        If oselR.isYH Then

            If oselR.onlyHanbang Or oselR.onlyYangbang Then
                If oselR.onlyHanbang Then
                    Call jinryoTableCheck(oselR, True)
                Else
                    Call jinryoTableCheck(oselR)
                End If
            Else
                ' When neither flag is set, both table sets are checked, and HanLocalYn decides
                ' which one goes first.
                If WSREC.HanLocalYn Then
                    Call jinryoTableCheck(oselR, False)
                    Call jinryoTableCheck(oselR, True)
                Else
                    Call jinryoTableCheck(oselR, True)
                    Call jinryoTableCheck(oselR, False)
                End If
            End If

        Else
            ' Without HanbangYn, only the tables chosen with tHanbang False are checked.
            oselR.onlyYangbang = True
            Call jinryoTableCheck(oselR)
        End If

        oselR.Symd = oselR.Ym & "01"
        ' Eymd is Ym followed by the value NalsuGaesan2 returns for that year and month.
        oselR.Eymd = oselR.Ym & NalsuGaesan2(Val(Strings.Left(oselR.Ym, 4)), Val(Mid(oselR.Ym, 5, 2)))

        oselR.reMapping = chkReMapping.Checked
        txtErrorCount.Text = ""
        ' The Tag counters go back to 0 along with their text, so each search counts from zero.
        txtErrorCount.Tag = 0
        txtCodeCount.Text = ""
        txtCodeCount.Tag = 0

        ' The error table is rebuilt on every search, so errors from an earlier run are cleared.
        Call tmpTableCreate()

        Return True

    End Function
    '=============================================================================

    Private Sub jinryoTableCheck(ByVal oselR As selectRecord, Optional ByVal tHanbang As Boolean = False)

        Call jinryoDbSetting(oselR, tHanbang)

        ' The result of jinryoDbSetting is not used. A blank jinryoDb alone is what skips table
        ' creation.
        If Trim(oselR.jinryoDb) <> "" Then
            Call TableCreate(myCon, oselR.dataDir, oselR.jinryoDb, oselR.jrTbl)
            Call TableCreate(myCon, oselR.dataDir, oselR.jinryoDb, oselR.jyTbl)
        End If

    End Sub
    '=============================================================================

    Private Function jinryoDbSetting(ByRef oselR As selectRecord, Optional ByVal tHanbang As Boolean = False) As Boolean


        If (WSREC.HanbangYn And Not WSREC.HanLocalYn) Or (WSREC.HanLocalYn And UCase(WSREC.Setup18) = "Y") Then
            ' Saup is replaced by the business found for the first day of the month. A result
            ' below 1 returns early and leaves dataDir and jinryoDb unchanged.
            oselR.Saup = saupSeek(oselR.Ym & "01", tHanbang)
            If Val(oselR.Saup) < 1 Then Return False
        End If

        ' tHanbang True pairs "hjinryo" with MisDir, and False pairs "jinryo" with JinryoDir. The
        ' business number is added to the end of the database name.
        oselR.dataDir = IIf(tHanbang, "hjinryo", "jinryo")
        oselR.jinryoDb = (IIf(tHanbang, WSREC.MisDir, WSREC.JinryoDir) & oselR.Saup)

        Return True

    End Function

    '=============================================================================
    Private Sub buttonEnabled(ByVal nEnabled As Boolean)

        pnlSelect.Enabled = nEnabled
        pnlCenter.Enabled = nEnabled

        sprList.Enabled = nEnabled
        btnMatch.Enabled = nEnabled
        btnExcel.Enabled = nEnabled
        btnPrint.Enabled = nEnabled
        btnEtc.Enabled = nEnabled
        btnExit.Enabled = nEnabled

    End Sub
    '=============================================================================
    Private Sub nlogTableInsert(ByRef onlogR As nhicBigupLogRecord)

        Dim sqlString As String

        sqlString = " REPLACE INTO nhicbiguplog "
        sqlString = sqlString & vbLf & " ( nbl_auto, nbl_saup, nbl_ym, nbl_computer, nbl_userid, nbl_sdate ) "
        sqlString = sqlString & vbLf & " VALUES "
        ' Adding & "" turns Nothing into an empty string before escaping. nbl_auto is NULL, and
        ' nbl_sdate comes from the server clock as yyyyMMddHHmmss.
        sqlString = sqlString & vbLf & " ( NULL, '" & MySqlHelper.EscapeString(onlogR.Saup & "") & "', '" & MySqlHelper.EscapeString(onlogR.Ym & "") & "', '" & MySqlHelper.EscapeString(onlogR.Computer & "") & "', '" & MySqlHelper.EscapeString(onlogR.userID & "") & "', DATE_FORMAT(now(),'%Y%m%d%H%i%s') ) "

        ' onlogR.Auto is passed along with the log SQL.
        Call My_EXECUTE(myCon, sqlString, WSREC.DBDir, onlogR.Auto)

    End Sub

End Class
