' Edits and stores call-manager settings kept in the baselist table, with each setting grouped by
' its bl_gubun value. Load_Data reads the stored carrier (KT, LG or none) into the option buttons
' and sets TonghwaStr. It then shows the grid columns for that carrier and fills the auto-run
' check box, the 구분 grid and the per-computer grid. Save_Data writes the same settings back.
' TonghwaStr is shared state: LoadTongSin or TongsinStrRead must set it before LoadComputerSetting
' or SaveComputerSetting use it as the bl_gubun of per-computer rows. Passwords are stored with
' MySQL AES_ENCRYPT plus HEX and read back with UNHEX plus AES_DECRYPT, both keyed by
' My.Settings.ENC_PWD.
Imports System.Data.SqlClient
Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports Newtonsoft.Json.Linq
Imports pelnodexControls
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient


Public Class userMS_통화매니저
    Implements IMasterSetting

    ''' <summary>
    ''' Stays False until Load_Data finishes, so the option-button handler does nothing while
    ''' LoadTongSin checks the buttons during loading.
    ''' </summary>
    Private LoadChk As Boolean = False
    ''' <summary>
    ''' The bl_gubun used for per-computer rows: "통화매니저" for KT, "통화매니저_LG" for LG, empty otherwise.
    ''' When baselist has no carrier row, LoadTongSin leaves it as it was, which is Nothing on the
    ''' first load.
    ''' </summary>
    Private TonghwaStr As String
    ''' <summary>
    ''' Set while btnDownload_Click is running, so a second click during the download does nothing.
    ''' </summary>
    Private DownBool As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SpreadSetCursor(Me)
        TextView1.EventControls(Me)
    End Sub

    ''' <summary>
    ''' Shows in TextView1 the multi-line text that TextInjecter1 returns for the control under the
    ''' mouse.
    ''' </summary>
    Public Sub TextView1_SelectedMouseEnter(ByVal control As Control) Handles TextView1.SelectedMouseEnter
        Dim contTextString As String = ""
        contTextString = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = contTextString
    End Sub

    ''' <summary>
    ''' LoadTongSin must run first because it returns the carrier and sets TonghwaStr, which
    ''' SprSettingVisible and LoadComputerSetting both depend on. LoadChk is set last so the
    ''' option-button handler ignores the changes made while loading.
    ''' </summary>
    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        Dim sv_설정 As SheetView = sprSetting.Sheets(0)
        Dim sv_구분 As SheetView = sprGubun.Sheets(0)

        '1. 통신사
        Dim Tongsin As String = LoadTongSin()
        ' The KT server and recording options are loaded whatever carrier is stored.
        LoadKTServerSet()
        LoadKTRecodeSet()

        '2. 통화매니저 셋팅
        SprSettingVisible(Tongsin, sv_설정)
        '자동실행
        LoadAutoExecute()
        '2-1. 구분 셋팅
        LoadGubun(sv_구분)
        '2-2. 컴퓨터명 
        LoadComputerSetting(Tongsin, sv_설정)

        LoadChk = True
    End Sub

    ''' <summary>
    ''' TongsinStrRead reads the option buttons as they are now and refreshes TonghwaStr.
    ''' SaveComputerSetting therefore files rows under the currently selected carrier, not the one
    ''' that was loaded.
    ''' </summary>
    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        Dim sv_설정 As SheetView = sprSetting.Sheets(0)
        Dim sv_구분 As SheetView = sprGubun.Sheets(0)

        Dim Tongsin As String = TongsinStrRead()
        '1. 통신사 Baselist에 저장(접수실,통화연결PGM,조회등록 실행시 참고)
        SaveTongSin()
        SaveAutoExecute()
        SaveGubun(sv_구분)
        SaveComputerSetting(Tongsin, sv_설정)
        '통화매니저KT서버
        SaveKTServerSet()
        SaveKTRecodeSet()

    End Sub

    ''' <summary>
    ''' Only the first row counts. "개발" checks rbServer0; any other code, or no row at all, checks
    ''' rbServer1, so rbServer1 is the default.
    ''' </summary>
    Private Sub LoadKTServerSet()
        Dim SqlStr As String
        SqlStr = "
SELECT bl_gubun, bl_code FROM baselist 
WHERE bl_gubun = '통화매니저KT서버' "
        Dim rtn As DataTable = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        If rtn.Rows.Count > 0 Then

            If CStr(rtn.Rows(0)("bl_code")) = "개발" Then
                rbServer0.Checked = True
            Else
                rbServer1.Checked = True
            End If

        Else
            rbServer1.Checked = True
        End If

        rtn.Dispose()
    End Sub

    ''' <summary>
    ''' The box is checked only when the first row's code is exactly "사용". "미사용", any other code or
    ''' a missing row leaves it unchecked.
    ''' </summary>
    Private Sub LoadKTRecodeSet()
        Dim SqlStr As String
        SqlStr = "
SELECT bl_gubun, bl_code FROM baselist 
WHERE bl_gubun = '통화매니저KT녹취' "
        Dim rtn As DataTable = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        If rtn.Rows.Count > 0 Then

            If CStr(rtn.Rows(0)("bl_code")) = "사용" Then
                chk녹취기능사용.Checked = True
            Else
                chk녹취기능사용.Checked = False
            End If

        Else
            chk녹취기능사용.Checked = False
        End If

        rtn.Dispose()
    End Sub

    ''' <summary>
    ''' The first row's bl_code is returned even when it is neither KT nor LG. For example, "SK"
    ''' checks optNo and clears TonghwaStr but still returns "SK", so SprSettingVisible takes its
    ''' last branch. When there is no row, the function returns "" and leaves TonghwaStr untouched.
    ''' </summary>
    Private Function LoadTongSin() As String
        Dim Tongsin As String = ""
        Dim SqlStr As String
        SqlStr = "
SELECT bl_gubun, bl_code FROM baselist 
WHERE bl_gubun = '통화매니저통신사' "
        Dim rtn As DataTable = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        If rtn.Rows.Count > 0 Then
            Tongsin = rtn.Rows(0)("bl_code")

            Select Case Tongsin
                Case "KT"
                    optKT.Checked = True
                    TonghwaStr = "통화매니저"
                Case "LG"
                    optLG.Checked = True
                    TonghwaStr = "통화매니저_LG"
                Case Else
                    optNo.Checked = True
                    TonghwaStr = ""
            End Select

        Else
            optNo.Checked = True
        End If

        rtn.Dispose()

        Return Tongsin
    End Function

    ''' <summary>
    ''' Deletes the opposite code before writing the chosen one. LoadKTServerSet reads only the
    ''' first row, so if both codes stayed, the loaded choice would depend on row order.
    ''' </summary>
    Private Sub SaveKTServerSet()
        If rbServer0.Checked Then ' 개발서버
            clsBaseList.Delete("통화매니저KT서버", "상용")
            clsBaseList.Replace("통화매니저KT서버", "개발")
        Else
            clsBaseList.Delete("통화매니저KT서버", "개발")
            clsBaseList.Replace("통화매니저KT서버", "상용")
        End If
    End Sub

    ''' <summary>
    ''' Keeps only one of "사용" or "미사용" for this key, for the same first-row reason as
    ''' LoadKTServerSet.
    ''' </summary>
    Private Sub SaveKTRecodeSet()
        If chk녹취기능사용.Checked Then
            clsBaseList.Replace("통화매니저KT녹취", "사용")
            clsBaseList.Delete("통화매니저KT녹취", "미사용")
        Else
            clsBaseList.Delete("통화매니저KT녹취", "사용")
            clsBaseList.Replace("통화매니저KT녹취", "미사용")
        End If
    End Sub

    ''' <summary>
    ''' TongsinStrRead returns only "KT", "LG" or "", so Case Else is not reached from here. No
    ''' selection deletes both carrier codes.
    ''' </summary>
    Private Sub SaveTongSin()
        Dim Tongsin As String = TongsinStrRead()

        If Tongsin <> "" Then
            Select Case Tongsin
                Case "KT"
                    clsBaseList.Delete("통화매니저통신사", "LG")
                    clsBaseList.Replace("통화매니저통신사", "KT")
                Case "LG"
                    clsBaseList.Delete("통화매니저통신사", "KT")
                    clsBaseList.Replace("통화매니저통신사", "LG")
                Case Else
                    Exit Sub
            End Select
        Else
            clsBaseList.Delete("통화매니저통신사", "KT")
            clsBaseList.Delete("통화매니저통신사", "LG")
        End If
    End Sub

    ''' <summary>
    ''' An empty grid leaves stored rows untouched. Otherwise every 구분 row with a non-empty code is
    ''' deleted once, then each non-blank cell is written with a running count. Blank rows are not
    ''' counted, so rows "A", "", "B" save A with "1" and B with "2". LoadGubun sorts bl_myung as a
    ''' number, so "10" comes after "9".
    ''' </summary>
    Private Sub SaveGubun(ByVal sv As SheetView)
        Dim i As Integer
        Dim cnt As Integer = 0
        Dim DeleteBool As Boolean = False

        If sv.Rows.Count = 0 Then
            Exit Sub
        End If

        For i = 0 To sv.Rows.Count - 1

            ' DeleteBool makes the delete run only on the first pass, before any row is written.
            If DeleteBool = False Then
                Dim Delstr As String
                Delstr = "
DELETE FROM baselist 
WHERE bl_gubun = '통화매니저구분' 
AND bl_code <> '' "
                My_EXECUTE(myCon, Delstr, WSREC.DBDir)
                DeleteBool = True
            End If

            '구분
            Dim BuStr As String = Trim(sv.Cells(i, sv.Columns("구분").Index).Value & "")

            If BuStr <> "" Then
                cnt += 1
                clsBaseList.Replace("통화매니저구분", BuStr, CStr(cnt))
            End If

        Next

    End Sub

    ''' <summary>
    ''' For KT or LG, all rows under that carrier's key are deleted before the grid is written. For
    ''' any other carrier string, nothing is deleted first. Hidden rows and rows with a blank
    ''' computer cell are skipped.
    ''' </summary>
    Private Sub SaveComputerSetting(ByVal tongsinsaStr As String, ByVal sv As SheetView)
        Dim i As Integer

        If sv.Rows.Count = 0 Then
            Exit Sub
        End If

        Select Case tongsinsaStr
            Case "KT"
                clsBaseList.Delete("통화매니저")
            Case "LG"
                clsBaseList.Delete("통화매니저_LG")
        End Select

        For i = 0 To sv.Rows.Count - 1

            If Not sv.Rows(i).Visible Then Continue For

            Dim comStr As String = Trim(sv.Cells(i, sv.Columns("컴퓨터").Index).Value & "")
            Dim userID As String = Trim(sv.Cells(i, sv.Columns("ID").Index).Value & "")
            Dim String4 As String = Trim(sv.Cells(i, sv.Columns("비밀번호").Index).Value & "")
            Dim String6 As String = Trim(sv.Cells(i, sv.Columns("전화번호").Index).Value & "")
            Dim String1 As String = Trim(sv.Cells(i, sv.Columns("포트번호").Index).Value & "")
            Dim String2 As String = Trim(sv.Cells(i, sv.Columns("내선번호").Index).Value & "")
            Dim String7 As String = Trim(sv.Cells(i, sv.Columns("IP주소").Index).Value & "")
            Dim String3 As String = ""
            Dim String5 As String = ""
            Dim ImageField As Byte() = Nothing

            ' The 관리자 and 자동실행 flags are stored as "1" when checked and "" otherwise;
            ' LoadComputerSetting treats only "1" as checked.
            If sv.Cells(i, sv.Columns("관리자").Index).Value = True Then
                String3 = "1"
            End If

            If sv.Cells(i, sv.Columns("자동실행").Index).Value = True Then
                String5 = "1"
            End If

            ' A row with no computer name is dropped as a whole, even if its other cells hold
            ' values.
            If comStr <> "" Then
                Dim ComputerSaving As String
                Select Case tongsinsaStr
                    Case "KT"
                        userID = userID
                    Case "LG"
                        ' LG stores port and extension joined in bl_user, and LoadComputerSetting
                        ' splits them after the fourth character. Port "5060" with extension "201"
                        ' saves as "5060201" and loads back unchanged. Port "506" with extension
                        ' "0201" also saves as "5060201", but loads back as "5060" and "201".
                        userID = String1 + String2
                End Select

                ' Cell text goes through MySqlHelper.EscapeString before it is placed between
                ' quotes. TonghwaStr, the carrier, the "1" flags and the ENC_PWD key are inserted
                ' as they are. The password is AES-encrypted and hex-encoded into bl_etc1, and
                ' LoadComputerSetting reverses this with the same key.
                ComputerSaving = String.Format("
REPLACE baselist SET 
  bl_gubun = '{0}' 
, bl_code = '{1}' 
, bl_myung = '{2}' 
, bl_user = '{3}' 
, bl_etc1 = HEX(AES_ENCRYPT('{4}', '{5}')) 
, bl_etc2 = '{6}' 
, bl_etc3 = '{7}' 
, bl_etc4 = '{8}' 
, bl_etc5 = '{9}' 
, bl_blob = ?1 ", TonghwaStr, MySqlHelper.EscapeString(comStr), tongsinsaStr, MySqlHelper.EscapeString(userID), MySqlHelper.EscapeString(String4), My.Settings.ENC_PWD, MySqlHelper.EscapeString(String6), String3, String5, MySqlHelper.EscapeString(String7))
                ' ImageField is still Nothing and is passed in the array alongside the ?1
                ' placeholder for bl_blob.
                byteToBlobField(myCon, ComputerSaving, WSREC.DBDir, {ImageField})
            End If

        Next
    End Sub

    ''' <summary>
    ''' On is marked by code "1"; LoadAutoExecute looks for exactly bl_code '1'.
    ''' </summary>
    Private Sub SaveAutoExecute()
        Dim jong As String = "1"
        If chk접수실실행시자동실행.Checked Then
            clsBaseList.Replace("통화매니저실행", jong)
        Else
            clsBaseList.Delete("통화매니저실행", jong)
        End If
    End Sub

    Private Sub LoadAutoExecute()
        Dim SqlStr As String
        SqlStr = "
SELECT bl_gubun, bl_code FROM baselist 
WHERE bl_gubun = '통화매니저실행' AND bl_code = '1' "
        Dim rtn As DataTable = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        If rtn.Rows.Count > 0 Then
            chk접수실실행시자동실행.Checked = True
        Else
            chk접수실실행시자동실행.Checked = False
        End If

        rtn.Dispose()
    End Sub


    ''' <summary>
    ''' Builds the combo list from the computer table plus computers already saved under the KT key.
    ''' UNION drops duplicates, and ORDER BY uses the first SELECT's column name. For example, PC1
    ''' and PC2 in the table plus a saved PC3 give PC1, PC2, PC3. Computers saved only under the LG
    ''' key are not included. Returns Nothing when the query returns no rows.
    ''' </summary>
    Private Function CcomSet() As String()
        Dim SqlStr As String
        Dim rtn As DataTable
        Dim ComputerName() As String
        Dim i As Integer

        SqlStr = "
SELECT computer_name FROM computer 
UNION
SELECT bl_code FROM baselist WHERE bl_gubun = '통화매니저' AND bl_code <> '' AND bl_myung = 'KT'
ORDER BY computer_name "

        rtn = My_SELECT(myCon, SqlStr, WSREC.DBDir)
        ' Sizes the array to exactly one slot per row; with no rows it becomes empty, and Nothing
        ' is returned below instead.
        ReDim Preserve ComputerName(rtn.Rows.Count - 1)

        If rtn.Rows.Count > 0 Then
            For Each row As DataRow In rtn.Rows
                ComputerName(i) = Trim(row("computer_name") & "")
                i += 1
            Next
            rtn.Dispose()
            Return ComputerName
        Else
            rtn.Dispose()
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Clears the grid, then adds one row per saved computer for this carrier and TonghwaStr, with
    ''' the password decrypted in SQL. If none are saved, LoadComlist adds one empty row per known
    ''' computer. The grid is then padded to 8 rows, and every row shares the single CmbCell created
    ''' here.
    ''' </summary>
    Private Sub LoadComputerSetting(ByVal Tongsinsa As String, ByVal sv As SheetView)
        Dim SqlStr As String
        Dim rtn As DataTable
        Dim i As Integer = 0
        SqlStr = String.Format("
SELECT bl_gubun, bl_code, bl_myung, bl_user, 
       CAST(AES_DECRYPT(UNHEX(bl_etc1), '{0}') as CHAR) bl_etc1, 
       bl_etc2, bl_etc3, bl_etc4, bl_etc5 FROM baselist 
WHERE bl_gubun = '{1}' 
AND bl_code <> '' 
AND bl_myung = '{2}'
ORDER BY bl_gubun ", My.Settings.ENC_PWD, TonghwaStr, Tongsinsa)
        rtn = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        sv.ClearRange(0, 0, sv.RowCount, sv.ColumnCount, True)
        sv.RowCount = 0

        Dim CmbCell As New FarPoint.Win.Spread.CellType.ComboBoxCellType
        ' CcomSet may return Nothing. The per-row check below skips the combo in that case, but
        ' the final loop assigns CmbCell to every row anyway.
        CmbCell.Items = CcomSet()

        If rtn.Rows.Count > 0 Then

            sv.RowCount = rtn.Rows.Count

            For Each row As DataRow In rtn.Rows

                If CmbCell.Items IsNot Nothing AndAlso CmbCell.Items.Count > 0 Then
                    sv.Cells(i, sv.Columns("컴퓨터").Index).CellType = CmbCell
                End If

                sv.Cells(i, sv.Columns("컴퓨터").Index).Value = Trim(row("bl_code") & "")
                sv.Cells(i, sv.Columns("비밀번호").Index).Value = Trim(row("bl_etc1") & "")
                sv.Cells(i, sv.Columns("전화번호").Index).Value = Trim(row("bl_etc2") & "")
                sv.Cells(i, sv.Columns("IP주소").Index).Value = Trim(row("bl_etc5") & "")
                ' The grid was cleared above, so any value other than "1" leaves the check cell
                ' unset.
                If Trim(row("bl_etc3") & "") = "1" Then
                    sv.Cells(i, sv.Columns("관리자").Index).Value = True
                End If
                If Trim(row("bl_etc4") & "") = "1" Then
                    sv.Cells(i, sv.Columns("자동실행").Index).Value = True
                End If
                Select Case Tongsinsa
                    Case "KT"
                        sv.Cells(i, sv.Columns("ID").Index).Value = Trim(row("bl_user") & "")
                    Case "LG"
                        If Trim(row("bl_user") & "") <> "" Then
                            ' Splits bl_user as SaveComputerSetting joined it: the first four
                            ' characters go to the port and the rest to the extension. For
                            ' example, "5060201" becomes "5060" and "201".
                            Dim Leftstr As String = Microsoft.VisualBasic.Left(Trim(row("bl_user") & ""), 4)
                            Dim Rightstr As String = Mid(Trim(row("bl_user") & ""), 5)
                            sv.Cells(i, sv.Columns("포트번호").Index).Value = Leftstr
                            sv.Cells(i, sv.Columns("내선번호").Index).Value = Rightstr
                        End If
                End Select

                i += 1
            Next

        Else
            ' With no saved rows, the grid gets one row per computer-table entry but no cell
            ' values.
            LoadComlist(sv)
        End If

        ' The grid always offers at least 8 rows for entry.
        If sv.RowCount < 8 Then sv.RowCount = 8
        rtn.Dispose()

        ' Applied to every row, including padded rows and the rows LoadComlist built. This
        ' replaces LoadComlist's per-row combo cells with the shared one.
        For i = 0 To sv.Rows.Count - 1
            If sv.Cells(i, sv.Columns("컴퓨터").Index).CellType IsNot CmbCell Then
                sv.Cells(i, sv.Columns("컴퓨터").Index).CellType = CmbCell
            End If
        Next
    End Sub

    ''' <summary>
    ''' The computer, phone, password, admin and auto-run columns are always shown. KT shows ID; LG
    ''' shows port, extension and IP instead. Any other value shows the KT layout but leaves
    ''' pnlSet's width as it was.
    ''' </summary>
    Private Sub SprSettingVisible(ByVal Tongsin As String, ByVal sv As SheetView)
        'VISIBLE 설정
        sv.Columns("컴퓨터").Visible = True
        sv.Columns("전화번호").Visible = True
        sv.Columns("비밀번호").Visible = True
        sv.Columns("관리자").Visible = True
        sv.Columns("자동실행").Visible = True

        If Tongsin = "KT" Then
            sv.Columns("ID").Visible = True
            sv.Columns("포트번호").Visible = False
            sv.Columns("내선번호").Visible = False
            sv.Columns("IP주소").Visible = False

            pnlSet.Width = 670
        ElseIf Tongsin = "LG" Then

            sv.Columns("ID").Visible = False
            sv.Columns("포트번호").Visible = True
            sv.Columns("내선번호").Visible = True
            sv.Columns("IP주소").Visible = True

            pnlSet.Width = 800

        Else

            sv.Columns("ID").Visible = True
            sv.Columns("포트번호").Visible = False
            sv.Columns("내선번호").Visible = False
            sv.Columns("IP주소").Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Sizes the grid to the computer table and gives each row its own combo cell. CcomSet's query
    ''' therefore runs once per row.
    ''' </summary>
    Private Sub LoadComlist(ByVal sv As SheetView)
        Dim SqlStr As String
        Dim rtn As DataTable
        Dim i As Integer = 0
        SqlStr = " SELECT computer_name FROM computer ORDER BY computer_name ASC "
        rtn = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        If rtn.Rows.Count > 0 Then
            sv.RowCount = rtn.Rows.Count

            For Each row As DataRow In rtn.Rows
                Dim CmbCell As New FarPoint.Win.Spread.CellType.ComboBoxCellType
                CmbCell.Items = CcomSet()
                sv.Cells(i, sv.Columns("컴퓨터").Index).CellType = CmbCell
                i += 1
            Next
        End If
        rtn.Dispose()
    End Sub

    ''' <summary>
    ''' Reads only 구분 rows with both code and order filled, sorted by bl_myung as a number. It then
    ''' pads the grid to 50 rows so there is room for new entries.
    ''' </summary>
    Private Sub LoadGubun(ByVal sv As SheetView)
        Dim SqlStr As String
        Dim rtn As DataTable
        Dim Cnt As Integer = 0

        SqlStr = "
SELECT bl_gubun, bl_code, bl_myung FROM baselist 
WHERE bl_gubun = '통화매니저구분' 
AND bl_code <> ''
AND bl_myung <> ''
ORDER BY CAST(bl_myung AS UNSIGNED) "

        rtn = My_SELECT(myCon, SqlStr, WSREC.DBDir)

        sv.ClearRange(0, 0, sv.RowCount, sv.ColumnCount, True)
        sv.RowCount = 0

        If rtn.Rows.Count > 0 Then

            sv.RowCount = rtn.Rows.Count

            For Each row As DataRow In rtn.Rows
                sv.Cells(Cnt, sv.Columns("구분").Index).Value = row("bl_code")
                Cnt += 1
            Next

        End If

        '기본 50행
        If sv.RowCount < 50 Then sv.RowCount = 50

        rtn.Dispose()
    End Sub

    ''' <summary>
    ''' Handles all three option buttons, so one switch can fire it for the button being cleared and
    ''' for the one being checked. Both sheet variables point at sprSetting's first sheet, so the
    ''' computer grid is what gets reloaded. TongsinStrRead updates TonghwaStr before the reload
    ''' queries with it.
    ''' </summary>
    Private Sub optKT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKT.CheckedChanged, optLG.CheckedChanged, optNo.CheckedChanged
        If LoadChk = True Then
            Dim sv_설정 As SheetView = sprSetting.Sheets(0)
            Dim sv_구분 As SheetView = sprSetting.Sheets(0)
            Dim Tongsin As String = TongsinStrRead()
            '통화매니저 설정 선택 시
            'VISIBLE 설정
            SprSettingVisible(Tongsin, sv_설정)

            LoadComputerSetting(Tongsin, sv_구분)
        End If
    End Sub

    ''' <summary>
    ''' Besides returning "KT", "LG" or "", this sets TonghwaStr to match; callers rely on that side
    ''' effect.
    ''' </summary>
    Private Function TongsinStrRead() As String
        Dim Tongsin As String = ""
        If optKT.Checked Then
            Tongsin = "KT"
            TonghwaStr = "통화매니저"
        ElseIf optLG.Checked Then
            Tongsin = "LG"
            TonghwaStr = "통화매니저_LG"
        Else
            Tongsin = ""
            TonghwaStr = ""
        End If

        Return Tongsin
    End Function

    ''' <summary>
    ''' Shared by both grids. Delete removes the active row and appends a blank one so the row count
    ''' stays the same, giving the new row a computer combo when the sheet has that column. Enter
    ''' moves along a fixed order: 컴퓨터, 전화번호, then ID for KT or 포트번호, 내선번호, IP주소 for LG, then 비밀번호,
    ''' 관리자, 자동실행, and finally the next row's 컴퓨터.
    ''' </summary>
    Private Sub sprGubun_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sprGubun.KeyDown, sprSetting.KeyDown
        Dim sv_spread As FarPoint.Win.Spread.FpSpread = sender
        Dim sv As SheetView = sv_spread.Sheets(0)

        If sv.RowCount = 0 Then Exit Sub

        If e.KeyCode = Keys.Delete Then
            sv.RemoveRows(sv.ActiveRowIndex, 1)
            sv.RowCount += 1
            Dim ComputerNameCell As New FarPoint.Win.Spread.CellType.ComboBoxCellType
            ComputerNameCell.Items = CcomSet()
            If ComputerNameCell.Items IsNot Nothing AndAlso ComputerNameCell.Items.Count > 0 AndAlso sv.Columns("컴퓨터") IsNot Nothing Then
                sv.Cells(sv.RowCount - 1, sv.Columns("컴퓨터").Index).CellType = ComputerNameCell
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            Dim tonsaStr As String = ""

            If optKT.Checked Then
                tonsaStr = "KT"
            ElseIf optLG.Checked Then
                tonsaStr = "LG"
            End If

            Dim cnt = sv.ActiveColumnIndex

            ' A sheet without a 자동실행 column, such as one without these setting columns, leaves
            ' Enter to its default handling.
            If sv.Columns("자동실행") Is Nothing Then Exit Sub

            If cnt = sv.Columns("자동실행").Index Then
                sv.SetActiveCell(sv.ActiveRowIndex + 1, sv.Columns("컴퓨터").Index)
                Exit Sub
            ElseIf cnt = sv.Columns("컴퓨터").Index Then
                sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("전화번호").Index)
                Exit Sub
            ElseIf cnt = sv.Columns("전화번호").Index Then
                If tonsaStr = "KT" Then
                    sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("ID").Index)
                    Exit Sub
                ElseIf tonsaStr = "LG" Then
                    sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("포트번호").Index)
                    Exit Sub
                End If
            ElseIf cnt = sv.Columns("ID").Index Then
                If tonsaStr = "KT" Then
                    sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("비밀번호").Index)
                    Exit Sub
                End If
            ElseIf cnt = sv.Columns("포트번호").Index Then
                If tonsaStr = "LG" Then
                    sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("내선번호").Index)
                    Exit Sub
                End If
            ElseIf cnt = sv.Columns("내선번호").Index Then
                If tonsaStr = "LG" Then
                    sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("IP주소").Index)
                    Exit Sub
                End If
            ElseIf cnt = sv.Columns("IP주소").Index Then
                If tonsaStr = "LG" Then
                    sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("비밀번호").Index)
                    Exit Sub
                End If
            ElseIf cnt = sv.Columns("비밀번호").Index Then
                sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("관리자").Index)
                Exit Sub
            ElseIf cnt = sv.Columns("관리자").Index Then
                sv.SetActiveCell(sv.ActiveRowIndex, sv.Columns("자동실행").Index)
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when more than one row has 관리자 checked; zero or one checked row returns
    ''' False.
    ''' </summary>
    Private Function AdminIDCheck() As Boolean
        Dim sv As SheetView = sprSetting.Sheets(0)
        Dim cnt As Integer = 0
        With sv
            For i As Integer = 0 To .RowCount - 1
                If sv.Cells(i, .Columns("관리자").Index).Value = True Then
                    cnt += 1
                End If
            Next

            If cnt > 1 Then
                Return True
            Else
                Return False
            End If

        End With
    End Function

    ''' <summary>
    ''' DownBool blocks a re-entrant click. KTRegistRun and the completion message run only when
    ''' KTFilesDownload returns True, and DownBool is cleared either way.
    ''' </summary>
    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        If DownBool = False Then
            DownBool = True
            If KTFilesDownload() Then
                KTRegistRun()
                Msg("설치를 완료하였습니다", MessageBoxButtons.OK, 1, "")
            End If

            DownBool = False
        End If

    End Sub

End Class
