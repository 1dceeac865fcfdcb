' Exports MySQL tables into tab-separated text files in the Korean ks_c_5601-1987 code page, under
' an ExportData folder below WSREC.BackUpDir. Load fills cmbSaup, builds the folder and sets
' FormLoad, and every handler checks that flag before doing anything. cmdStart runs either the
' fixed table set or a month-by-month loop over tables named by prefix plus yyyymm. The six record
' buttons export one date-filtered table each. All writing goes through dataExport (one fresh file
' per call) or dataExportToOne (a writer passed ByRef and kept open across calls). The first two
' characters of cmbSaup.Text and optYang together choose the database the monthly tables come
' from.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text
Imports pelnodexModCommon.modCommon
Public Class frmDataExport
    ''' <summary>
    ''' Target folder for every export file. MakingDirectory fills it during Load, and the export
    ''' methods append "\" plus a file name to it.
    ''' </summary>
    Private ExpDir As String
    ''' <summary>
    ''' Guard flag. It stays False until Load has found at least one cmbSaup entry, and every event
    ''' handler exits at once while it is False.
    ''' </summary>
    Private FormLoad As Boolean
    ''' <summary>
    ''' Not assigned within this class; cmdExit_Click converts it with CInt and passes it, with
    ''' PGNAME, to LoginLogInsert_Out.
    ''' </summary>
    Public LogAuto As Double
    Public PGNAME As String = "DATAEXPORT"

#Region "form event"
    Private Sub frmExport_Load(sender As Object, e As EventArgs) Handles Me.Load
        BasePath = System.Windows.Forms.Application.StartupPath
        ' SaupLoad runs its query on myCon right after this, so these two calls have to come
        ' first.
        DbConLoad(True)
        FormLoad = False
        ' Passing False selects the doctor_kwamok < '80' filter unless both WSREC.HanbangYn and
        ' WSREC.HanLocalYn are True. On an empty result, Load exits with FormLoad still False and
        ' no export folder, so no handler on the form does anything.
        If SaupLoad(False) = False Then Exit Sub

        '기초자료
        txtSyy.Text = Format(Date.Now, "yyyy")
        ' Start and end both default to the current year and month, so a fresh form covers exactly
        ' one month.
        txtSmm.Text = Format(Date.Now, "MM")
        txtEyy.Text = Format(Date.Now, "yyyy")
        txtEmm.Text = Format(Date.Now, "MM")
        tabExport.SelectedTabIndex = 0

        ' When the two options are hidden, their Checked state still decides which database the
        ' monthly exports read.
        If WSREC.HanbangYn = True Then
            optYang.Visible = True
            optHan.Visible = True
        Else
            optYang.Visible = False
            optHan.Visible = False
        End If

        FormLoad = True
        ' Must run before any export, because the export methods write into ExpDir without
        ' checking that it exists.
        MakingDirectory()
    End Sub

#End Region

#Region "control event"

    Private Sub cmdStart_Click(sender As Object, e As EventArgs) Handles cmdStart.Click
        If FormLoad = False Then Exit Sub
        ' Compared through UCase against a fixed literal. On a mismatch the handler returns
        ' without any message and changes nothing.
        If UCase(txtPassword.Text) <> "%CLICK45901%" Then Exit Sub
        ' The tabs and the button stay disabled until the chosen export returns, so the user
        ' cannot switch tabs or start a second run in the meantime.
        tabExport.Enabled = False
        cmdStart.Enabled = False
        ' Dispatches on the selected tab's Name. chkOneFile makes each monthly table collect all
        ' its months in one file instead of one file per month.
        Select Case tabExport.SelectedTab.Name
            Case TabKicho.Name
                KichoExport()
            Case TabJinryo.Name
                If chkOneFile.Checked = True Then
                    JinryoExportToOne()
                Else
                    JinryoExport()
                End If
        End Select
        tabExport.Enabled = True
        cmdStart.Enabled = True
    End Sub
    ''' <summary>
    ''' Fills cmbSaup with the distinct doctor_saup values and returns False when there are none.
    ''' Hanbang defaults to True, giving the text filter doctor_kwamok &gt;= '80'. False gives &lt;
    ''' '80' unless both WSREC flags are True.
    ''' </summary>
    Private Function SaupLoad(Optional ByVal Hanbang As Boolean = True) As Boolean
        cmbSaup.Items.Clear()
        cmbSaup.Enabled = True
        Dim Sql As String

        SaupLoad = True
        Sql = " SELECT DISTINCT doctor_saup FROM doctor "
        If (WSREC.HanbangYn = True And WSREC.HanLocalYn = True) Or Hanbang = True Then
            Sql = Sql & " WHERE doctor_kwamok >= '80' "
        Else
            Sql = Sql & " WHERE doctor_kwamok < '80' "
        End If
        Sql = Sql & " ORDER BY doctor_saup ASC "

        With My_SELECT(myCon, Sql, WSREC.DBDir)
            If .Rows.Count = 0 Then
                cmbSaup.Enabled = False
                SaupLoad = False
            Else
                For Each R As DataRow In .Rows
                    ' Each item is the trimmed value plus a suffix. The export methods read
                    ' Strings.Left(cmbSaup.Text, 2) back as saups, so an item "01 사업자" yields
                    ' "01".
                    cmbSaup.Items.Add(Trim(R("doctor_saup")) & " 사업자")
                Next
                cmbSaup.Text = cmbSaup.Items(0)
                ' With a single item the combo is locked, since there is nothing to choose.
                If cmbSaup.Items.Count < 2 Then
                    cmbSaup.Enabled = False
                End If
            End If
        End With
    End Function
    ''' <summary>
    ''' Creates WSREC.BackUpDir\ExportData when it is missing. An existing folder is kept, and later
    ''' exports replace any file in it that has the same name.
    ''' </summary>
    Private Sub MakingDirectory()
        ' Path.Combine: the folder functions take the separator of the system the program runs on.
        ExpDir = Path.Combine(WSREC.BackUpDir, "ExportData")
        If Directory.Exists(ExpDir) = False Then
            If Directory.Exists(WSREC.BackUpDir) = False Then
                Directory.CreateDirectory(WSREC.BackUpDir)
            End If
            Directory.CreateDirectory(ExpDir)
        End If
    End Sub
    ''' <summary>
    ''' Shared handler for the six record buttons. The sender's Name picks the table, its date
    ''' column and the output file name, and a single nsExport call then writes the file.
    ''' </summary>
    Private Sub cmdGanho_Click(sender As Object, e As EventArgs) Handles cmdGanho.Click, cmdPsyGroup.Click, cmdPsyPersonal.Click, cmdConsult.Click,
                                                                        cmdLog.Click, cmdVital.Click
        If FormLoad = False Then Exit Sub
        Dim yyyymm As String, toYyyymm As String
        Dim fDate As String, tDate As String
        'Validate Date
        yyyymm = Format(Val(txtSyy.Text), "0000") & Format(Val(txtSmm.Text), "00")
        If IsDate(Format(Val(yyyymm), "0000-00") & "-01") = False Then
            Msg("시작년월 입력이 잘못되었습니다.!!", MessageBoxButtons.OK, 1, "")
            txtSyy.Focus()
            Exit Sub
        End If
        toYyyymm = Format(Val(txtEyy.Text), "0000") & Format(Val(txtEmm.Text), "00")
        If IsDate(Format(Val(toYyyymm), "0000-00") & "-01") = False Then
            Msg("종료년월 입력이 잘못되었습니다.!!", MessageBoxButtons.OK, 1, "")
            txtEyy.Focus()
            Exit Sub
        End If
        ' Both values are six-digit strings, so text order matches numeric order, e.g. "202312" <
        ' "202401".
        If Trim(yyyymm) > Trim(toYyyymm) Then
            Msg("시작년월이 종료년월보다 큽니다.!!", MessageBoxButtons.OK, 1, "")
            txtEyy.Focus()
            Exit Sub
        End If
        fDate = yyyymm & "01"
        ' Day 31 is used for every month. Because the filters compare quoted yyyymmdd text,
        ' "20240231" still bounds all of February.
        tDate = toYyyymm & "31"

        ' Disables the six buttons for the duration of the export; they are enabled again after
        ' nsExport returns.
        ButtonEnabled(False)
        Dim DbTable As String, Sql As String, ExpName As String
        Dim FieldName As String = "", AliasName As String = ""

        ' Each case builds an inclusive fDate..tDate WHERE clause on that table's own ymd column.
        Select Case sender.name.ToString
            Case cmdGanho.Name
                DbTable = "ns" : Sql = " WHERE ns_ymd >= '" & fDate & "' AND ns_ymd <= '" & tDate & "' " : ExpName = "간호기록" : FieldName = "ns_jumin" : AliasName = "nsjumin"
            Case cmdVital.Name
                DbTable = "vs" : Sql = " WHERE vs_ymd >= '" & fDate & "' AND vs_ymd <= '" & tDate & "' " : ExpName = "바이탈기록" : FieldName = "vs_jumin" : AliasName = "vsjumin"
            Case cmdLog.Name
                DbTable = "progressnote" : Sql = " WHERE prog_ymd >= '" & fDate & "' AND prog_ymd <= '" & tDate & "' " : ExpName = "경과기록"
            Case cmdConsult.Name
                DbTable = "consult" : Sql = " WHERE con_ymd >= '" & fDate & "' AND con_ymd <= '" & tDate & "' " : ExpName = "컨설트기록"
            Case cmdPsyGroup.Name
                DbTable = "psygrouptherapy" : Sql = " WHERE pg_ymd >= '" & fDate & "' AND pg_ymd <= '" & tDate & "' " : ExpName = "정신과집단기록"
            Case cmdPsyPersonal.Name
                DbTable = "psysingletherapy" : Sql = " WHERE ps_ymd >= '" & fDate & "' AND ps_ymd <= '" & tDate & "' " : ExpName = "정신과개인기록"
            Case Else
                Exit Sub
        End Select
        ' When the table does not exist in WSREC.DBDir, nothing is written and no message is
        ' shown.
        nsExport(Sql, DbTable, ExpName, FieldName, AliasName)

        ButtonEnabled(True)
        lblInfo.Text = ""
    End Sub

#End Region

#Region "function event"

    ''' <summary>
    ''' Writes the filtered table to ExpDir\&lt;dataName&gt;.txt through dataExport. It does so only
    ''' when TableExist finds the table in WSREC.DBDir.
    ''' </summary>
    Private Sub nsExport(ByVal Sql As String, ByVal tableName As String, ByVal dataName As String, Optional ByVal FieldName As String = "", Optional ByVal AliasName As String = "")
        Dim ExportFile As String

        ExportFile = ExpDir & "\" & dataName & ".txt"
        If TableExist(myCon, "", WSREC.DBDir, tableName, False) = True Then
            dataExport(tableName, ExportFile, "", "", Sql, "", False)
        End If
    End Sub
    ''' <summary>
    ''' Runs one query and writes the result to FileName as tab-separated text, replacing any
    ''' earlier file. When FieldName is given, the query also selects the Decryptsql expression
    ''' under AliasName. That alias column is left out of the output, and its value, together with
    ''' the row's encType column, goes to DecryptValue to fill the FieldName column. JinryoTbl
    ''' switches the source from WSREC.DBDir to jinryo&lt;saups&gt; or han&lt;saups&gt;.
    ''' </summary>
    Private Sub dataExport(ByVal tableName As String, ByVal FileName As String, Optional ByVal FieldName As String = "", Optional ByVal AliasName As String = "", Optional ByVal wSql As String = "", Optional ByVal encType As String = "", Optional ByVal JinryoTbl As Boolean = False)
        Dim Sql As String, tbl As DataTable
        Dim i As Integer, tmpStr As String, tmpField As String
        Dim df As Double, Persent As Double

        ' saups matters only when JinryoTbl is True: optYang checked gives jinryo<saups>,
        ' otherwise han<saups>.
        Dim saups As String = Strings.Left(cmbSaup.Text, 2)
        Bar.Value = 0 : Bar.Text = "0%"
        If Trim(FieldName) <> "" Then
            Sql = " SELECT *, " & Decryptsql(FieldName, AliasName) & " FROM " & tableName & " "
        Else
            Sql = " SELECT * FROM " & tableName & " "
        End If
        If Trim(wSql) <> "" Then
            Sql = Sql & wSql
        End If
        If JinryoTbl = False Then
            tbl = My_SELECT(myCon, Sql, WSREC.DBDir)
        Else
            tbl = My_SELECT(myCon, Sql, IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups))
        End If

        ' An empty result opens no file, so a file of the same name from an earlier run stays
        ' untouched.
        If tbl.Rows.Count = 0 Then
            tbl = Nothing
            lblInfo.Text = FileName & "으로 Exporting할 Data가 없습니다."
            Exit Sub
        End If

        lblInfo.Text = FileName & "으로 Data Exporting..."

        Dim Wr As New StreamWriter(FileName, False, Encoding.GetEncoding("ks_c_5601-1987"))

        tmpStr = ""
        ' The header row holds every column name except the alias column, joined by tabs.
        For i = 0 To tbl.Columns.Count - 1
            If Not (Trim(FieldName) <> "" And UCase(AliasName) = UCase(tbl.Columns(i).ColumnName)) Then
                If Trim(tmpStr) = "" Then
                    tmpStr = tbl.Columns(i).ColumnName
                Else
                    tmpStr = tmpStr & vbTab & tbl.Columns(i).ColumnName
                End If
            End If
        Next
        Wr.WriteLine(tmpStr)

        df = tbl.Rows.Count
        i = 0 : Persent = 0
        For Each R As DataRow In tbl.Rows
            DoEvents(100)
            Persent += 1
            tmpStr = ""
            For c = 0 To tbl.Columns.Count - 1
                If Not (Trim(FieldName) <> "" And UCase(AliasName) = UCase(tbl.Columns(c).ColumnName)) Then
                    tmpField = ""
                    ' For the FieldName column the decrypted value replaces the stored one. An
                    ' empty alias value falls back to the column's own trimmed value.
                    If Trim(FieldName) <> "" And UCase(FieldName) = UCase(tbl.Columns(c).ColumnName) Then
                        If Trim(R(AliasName).ToString) <> "" Then
                            tmpField = DecryptValue(Trim(R(AliasName).ToString), Trim(R(encType).ToString))
                        Else
                            tmpField = Trim(R(c).ToString)
                        End If
                    Else
                        tmpField = Trim(R(c).ToString)
                    End If
                    ' Carriage returns and line feeds become the two-character texts \r and \n, so
                    ' every record stays on one output line.
                    tmpField = Replace(tmpField, vbCr, "\r") : tmpField = Replace(tmpField, vbLf, "\n")
                    ' Only columns whose .NET type is String are wrapped in double quotes; numbers
                    ' and dates are written bare.
                    If tbl.Columns(c).DataType.Name = "String" Then
                        tmpField = Chr(34) & tmpField & Chr(34)
                    End If
                    If Trim(tmpStr) = "" Then
                        tmpStr = tmpField
                    Else
                        tmpStr = tmpStr & vbTab & tmpField
                    End If
                End If
            Next
            Wr.WriteLine(tmpStr)
            ' Progress is rows done over total, stored in an Integer. For example, row 2 of 3
            ' gives 66.67, which becomes 67, and the last row always gives 100.
            i = Persent / df * 100
            Bar.Value = i : Bar.Text = i & "%"
        Next
        ' Close is reached only on this path; the empty-result exit above never opens the writer.
        Wr.Close()
        tbl = Nothing
    End Sub
    ''' <summary>
    ''' Exports the jh table from WSREC.DBDir, unfiltered, to a fixed file name. Like the other
    ''' fixed-table helpers below, it skips a missing table without a message.
    ''' </summary>
    Private Sub jhExport()
        Dim ExportFile As String
        ExportFile = ExpDir & "\사업장기호.txt"
        If TableExist(myCon, "", WSREC.DBDir, "jh", False) = True Then
            dataExport("jh", ExportFile)
        End If
    End Sub
    ''' <summary>
    ''' ys and jk go to two numbered files, each checked and exported on its own, so one missing
    ''' table does not stop the other.
    ''' </summary>
    Private Sub ysExport()
        Dim ExportFile As String

        ExportFile = ExpDir & "\약수가1.txt"
        If TableExist(myCon, "", WSREC.DBDir, "ys", False) = True Then
            dataExport("ys", ExportFile)
        End If

        ExportFile = ExpDir & "\약수가2.txt"
        If TableExist(myCon, "", WSREC.DBDir, "jk", False) = True Then
            dataExport("jk", ExportFile)
        End If
    End Sub
    ''' <summary>
    ''' mc, mce and mcc are exported independently to three numbered files.
    ''' </summary>
    Private Sub mcExport()
        Dim ExportFile As String

        ExportFile = ExpDir & "\묶음1.txt"
        If TableExist(myCon, "", WSREC.DBDir, "mc", False) = True Then
            dataExport("mc", ExportFile)
        End If

        ExportFile = ExpDir & "\묶음2.txt"
        If TableExist(myCon, "", WSREC.DBDir, "mce", False) = True Then
            dataExport("mce", ExportFile)
        End If

        ExportFile = ExpDir & "\묶음3.txt"
        If TableExist(myCon, "", WSREC.DBDir, "mcc", False) = True Then
            dataExport("mcc", ExportFile)
        End If

    End Sub
    ''' <summary>
    ''' Both tables pass a column as FieldName, so the file holds its DecryptValue result, computed
    ''' with the matching *_enctype column. The empty wSql slot leaves both tables unfiltered.
    ''' </summary>
    Private Sub wjExport()
        Dim ExportFile As String

        ExportFile = ExpDir & "\인적사항1.txt"
        If TableExist(myCon, "", WSREC.DBDir, "wj", False) = True Then
            dataExport("wj", ExportFile, "wj_jumin", "wjjumin", , "wj_enctype")
        End If

        ExportFile = ExpDir & "\인적사항2.txt"
        If TableExist(myCon, "", WSREC.DBDir, "bh", False) = True Then
            dataExport("bh", ExportFile, "bh_pibojumin", "bhpibojumin", , "bh_enctype")
        End If

    End Sub
    ''' <summary>
    ''' Only it gets the decrypted column; ich is written exactly as stored.
    ''' </summary>
    Private Sub itExport()
        Dim ExportFile As String

        ExportFile = ExpDir & "\입퇴원1.txt"
        If TableExist(myCon, "", WSREC.DBDir, "it", False) = True Then
            dataExport("it", ExportFile, "it_jumin", "itjumin", , "it_enctype")
        End If

        ExportFile = ExpDir & "\입퇴원2.txt"
        If TableExist(myCon, "", WSREC.DBDir, "ich", False) = True Then
            dataExport("ich", ExportFile)
        End If
    End Sub
    Private Sub sjcExport()
        Dim ExportFile As String

        ExportFile = ExpDir & "\주요증상.txt"
        If TableExist(myCon, "", WSREC.DBDir, "sjc", False) = True Then
            dataExport("sjc", ExportFile)
        End If
    End Sub
    ''' <summary>
    ''' Runs each helper whose check box is ticked, in a fixed order. lblInfo is cleared at the end
    ''' because each dataExport leaves its own last message there.
    ''' </summary>
    Private Sub KichoExport()
        If chkJh.Checked = True Then
            jhExport()
        End If

        If chkYs.Checked = True Then
            ysExport()
        End If

        If chkMc.Checked = True Then
            mcExport()
        End If

        If chkWj.Checked = True Then
            wjExport()
        End If

        If chkIt.Checked = True Then
            itExport()
        End If

        If chkSjc.Checked = True Then
            sjcExport()
        End If

        lblInfo.Text = ""

    End Sub
    ''' <summary>
    ''' Exports one file per table per month between the start and end months. The monthly tables
    ''' are read from jinryo&lt;saups&gt; or han&lt;saups&gt; depending on optYang, while jd and sn
    ''' come from WSREC.DBDir. A month whose table is missing produces no file.
    ''' </summary>
    Private Sub JinryoExport()
        Dim fdate As String, tdate As String, tmp_Date As String, saups As String
        Dim ExportFile As String, TblSj As Boolean
        Dim YYYY As Integer, mm As Integer
        Dim jr As String, jc As String, jn As String
        Dim js As String, jy As String, kb As String, old_Year As String = ""

        saups = Strings.Left(cmbSaup.Text, 2)
        ' saups must be numeric, e.g. "01". An empty combo yields "" and stops the run here.
        If IsNumeric(saups) = False Or Trim(saups) = "" Then
            Msg("사업자를 선택하세요.!!", MessageBoxButtons.OK, 1, "") : cmbSaup.Focus() : Exit Sub
        End If

        'Validate Date
        fdate = Format(Val(txtSyy.Text), "0000") & Format(Val(txtSmm.Text), "00")
        If IsDate(Format(Val(fdate), "0000-00") & "-01") = False Then
            Msg("시작년월 입력이 잘못되었습니다.!!", MessageBoxButtons.OK, 1, "") : txtSyy.Focus() : Exit Sub
        End If
        tdate = Format(Val(txtEyy.Text), "0000") & Format(Val(txtEmm.Text), "00")
        If IsDate(Format(Val(tdate), "0000-00") & "-01") = False Then
            Msg("종료년월 입력이 잘못되었습니다.!!", MessageBoxButtons.OK, 1, "") : txtEyy.Focus() : Exit Sub
        End If

        If Trim(fdate) > Trim(tdate) Then
            Msg("시작년월이 종료년월보다 큽니다.!!", MessageBoxButtons.OK, 1, "") : txtEyy.Focus() : Exit Sub
        End If

        TblSj = False
        If chkMonthSlice.Checked = True Then
            TblSj = True
        End If

        '진료대기
        JdExport()

        ' tmp_Date walks yyyymm strings, and the six-digit text comparison with tdate behaves like
        ' a numeric one.
        tmp_Date = Trim(fdate)
        Do While Trim(tmp_Date) <= Trim(tdate)
            YYYY = Strings.Left(tmp_Date, 4)
            mm = Mid(tmp_Date, 5, 2)

            jr = "jr" & tmp_Date '진료명단
            jc = "jc" & tmp_Date '진료참고
            jn = "jn" & tmp_Date '진료인적
            js = "js" & tmp_Date '진료상병
            jy = "jy" & tmp_Date '진료내역
            kb = "kb" & tmp_Date '교부번호

            ' SnExport runs once for each year the range touches. For example, 202411..202502
            ' exports sn2024 on reaching 202411 and sn2025 on reaching 202501.
            If Trim(old_Year) <> Strings.Left(tmp_Date, 4) Then
                SnExport(Strings.Left(tmp_Date, 4))
                old_Year = Strings.Left(tmp_Date, 4)
            End If

            ' File names carry both saups and the month, so the months of one run never overwrite
            ' each other.
            ExportFile = ExpDir & "\" & saups & "사업자진료명단" & tmp_Date & ".txt"
            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jr, False) = True Then
                dataExport(jr, ExportFile, "jr_jumin", "jrjumin", , "jr_enctype", True)
            End If
            ExportFile = ExpDir & "\" & saups & "사업자진료참고" & tmp_Date & ".txt"
            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jc, False) = True Then
                dataExport(jc, ExportFile, , , , , True)
            End If
            ExportFile = ExpDir & "\" & saups & "사업자진료인적" & tmp_Date & ".txt"
            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jn, False) = True Then
                dataExport(jn, ExportFile, "jn_jumin", "jnjumin", , "jn_enctype", True)
            End If
            ExportFile = ExpDir & "\" & saups & "사업자진료상병" & tmp_Date & ".txt"
            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), js, False) = True Then
                dataExport(js, ExportFile, , , , , True)
            End If
            ExportFile = ExpDir & "\" & saups & "사업자진료내역" & tmp_Date & ".txt"
            ' With chkMonthSlice checked, the month's jy table is read in two queries split on
            ' jy_dd, and dataExportSlice writes both parts into the same file.
            If TblSj = True Then
                If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jy, False) = True Then
                    dataExportSlice(jy, ExportFile)
                End If
            Else
                If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jy, False) = True Then
                    dataExport(jy, ExportFile, , , , , True)
                End If
            End If
            ExportFile = ExpDir & "\" & saups & "사업자교부번호" & tmp_Date & ".txt"
            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), kb, False) = True Then
                dataExport(kb, ExportFile, , , , , True)
            End If

            ' Advances the month with carry. From 202412, mm becomes 13, so YYYY goes to 2025 and
            ' mm to 1, giving "202501"; both statements after Then belong to the single-line If.
            mm += 1
            If mm > 12 Then YYYY += 1 : mm = 1
            tmp_Date = Format(YYYY, "0000") & Format(mm, "00")
        Loop

        lblInfo.Text = ""
    End Sub

    ''' <summary>
    ''' Works like JinryoExport, but each table's months go into one file. A StreamWriter per table
    ''' is created on the first month that has rows and is kept through ByRef, with a matching
    ''' Exists flag recording that it was opened. Each year's sn table is appended into one file
    ''' instead of going through SnExport, and every writer is closed after the loop.
    ''' </summary>
    Private Sub JinryoExportToOne()
        Dim tmp_Date As String = "", fdate As String, tdate As String, saups As String
        Dim YYYY As Integer = Nothing, mm As Integer = Nothing
        Dim jr As String = Nothing, jc As String = Nothing, jn As String = Nothing
        Dim js As String = Nothing, jy As String = Nothing, kb As String = Nothing
        Dim old_Year As String = ""
        Dim tmpSaup As String
        Dim jrExists As Boolean = False, jcExists As Boolean = False, jnExists As Boolean = False
        Dim jsExists As Boolean = False, jyExists As Boolean = False, kbExists As Boolean = False, snExists As Boolean = False


        saups = Strings.Left(cmbSaup.Text, 2)
        If IsNumeric(saups) = False Or Trim(saups) = "" Then
            Msg("사업자를 선택하세요.!!", MessageBoxButtons.OK, 1, "") : cmbSaup.Focus() : Exit Sub
        End If

        If IsNumeric(saups) = False Or Trim(saups) = "" Then
            Msg("사업자를 선택하세요.!!", MessageBoxButtons.OK, 1, "") : cmbSaup.Focus() : Exit Sub
        End If

        'Validate Date
        fdate = Format(Val(txtSyy.Text), "0000") & Format(Val(txtSmm.Text), "00")
        If IsDate(Format(Val(fdate), "0000-00") & "-01") = False Then
            Msg("시작년월 입력이 잘못되었습니다.!!", MessageBoxButtons.OK, 1, "") : txtSyy.Focus() : Exit Sub
        End If
        tdate = Format(Val(txtEyy.Text), "0000") & Format(Val(txtEmm.Text), "00")
        If IsDate(Format(Val(tdate), "0000-00") & "-01") = False Then
            Msg("종료년월 입력이 잘못되었습니다.!!", MessageBoxButtons.OK, 1, "") : txtEyy.Focus() : Exit Sub
        End If

        If Trim(fdate) > Trim(tdate) Then
            Msg("시작년월이 종료년월보다 큽니다.!!", MessageBoxButtons.OK, 1, "") : txtEyy.Focus() : Exit Sub
        End If
        '진료대기
        JdExport()

        '수납자료
        Dim isHan As Boolean = False

        If optHan.Checked = True Then
            isHan = True
        End If
        ' tmpSaup prefixes the file names, so optYang and optHan runs for the same saups land in
        ' different files.
        If isHan = True Then tmpSaup = "한방" Else tmpSaup = "양방"

        Dim SnCod As String = ExpDir & "\수납자료.txt"
        ' tmp_Date is still empty when these names are built, so no file name carries a month and
        ' each file collects the whole range.
        Dim JrCod As String = ExpDir & "\" & tmpSaup & saups & "사업자진료명단" & tmp_Date & ".txt"
        Dim JcCod As String = ExpDir & "\" & tmpSaup & saups & "사업자진료참고" & tmp_Date & ".txt"
        Dim JnCod As String = ExpDir & "\" & tmpSaup & saups & "사업자진료인적" & tmp_Date & ".txt"
        Dim JsCod As String = ExpDir & "\" & tmpSaup & saups & "사업자진료상병" & tmp_Date & ".txt"
        Dim JyCod As String = ExpDir & "\" & tmpSaup & saups & "사업자진료내역" & tmp_Date & ".txt"
        Dim KbCod As String = ExpDir & "\" & tmpSaup & saups & "사업자교부번호" & tmp_Date & ".txt"


        ' Every writer starts as Nothing. dataExportToOne creates one only when its table returns
        ' rows, which is why each Close below is guarded.
        Dim WrSn As StreamWriter = Nothing, WrJr As StreamWriter = Nothing, WrJc As StreamWriter = Nothing, WrJn As StreamWriter = Nothing, WrJs As StreamWriter = Nothing, WrJy As StreamWriter = Nothing, WrKb As StreamWriter = Nothing

        tmp_Date = Trim(fdate)
        Do While Trim(tmp_Date) <= Trim(tdate)
            YYYY = Strings.Left(tmp_Date, 4)
            mm = Mid(tmp_Date, 5, 2)

            jr = "jr" & tmp_Date '진료명단
            jc = "jc" & tmp_Date '진료참고
            jn = "jn" & tmp_Date '진료인적
            js = "js" & tmp_Date '진료상병
            jy = "jy" & tmp_Date '진료내역
            kb = "kb" & tmp_Date '교부번호

            Dim sn As String = "sn" & Strings.Left(tmp_Date, 4)

            ' Each year's sn table is appended once, with its own header row, e.g. sn2024 and then
            ' sn2025 for 202411..202502.
            If Trim(old_Year) <> Strings.Left(tmp_Date, 4) Then
                If TableExist(myCon, "", WSREC.DBDir, sn, False) = True Then
                    dataExportToOne(WrSn, sn, "sn_sinbunnum", "snsinbunnum", "sn_enctype", , SnCod, False, snExists)
                End If
                old_Year = Strings.Left(tmp_Date, 4)
            End If

            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jr, False) = True Then
                dataExportToOne(WrJr, jr, "jr_jumin", "jrjumin", "jr_enctype", , JrCod, True, jrExists)
            End If

            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jc, False) = True Then
                dataExportToOne(WrJc, jc, , , , , JcCod, True, jcExists)
            End If

            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jn, False) = True Then
                dataExportToOne(WrJn, jn, "jn_jumin", "jnjumin", "jn_enctype", , JnCod, True, jnExists)
            End If

            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), js, False) = True Then
                dataExportToOne(WrJs, js, , , , , JsCod, True, jsExists)
            End If

            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), jy, False) = True Then
                dataExportToOne(WrJy, jy, , , , , JyCod, True, jyExists)
            End If

            If TableExist(myCon, "", IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups), kb, False) = True Then
                dataExportToOne(WrKb, kb, , , , , KbCod, True, kbExists)
            End If

            mm += 1
            If mm > 12 Then YYYY += 1 : mm = 1
            tmp_Date = Format(YYYY, "0000") & Format(mm, "00")
        Loop

        lblInfo.Text = ""
        If WrSn IsNot Nothing Then WrSn.Close()
        If WrJr IsNot Nothing Then WrJr.Close()
        If WrJc IsNot Nothing Then WrJc.Close()
        If WrJn IsNot Nothing Then WrJn.Close()
        If WrJs IsNot Nothing Then WrJs.Close()
        If WrJy IsNot Nothing Then WrJy.Close()
        If WrKb IsNot Nothing Then WrKb.Close()

    End Sub

    ''' <summary>
    ''' Writes the jd table from WSREC.DBDir, unfiltered, to a single file. Both monthly exports
    ''' call it once, before their month loop.
    ''' </summary>
    Private Sub JdExport()
        Dim JdCod As String = ExpDir & "\진료대기.txt"
        If TableExist(myCon, "", WSREC.DBDir, "jd", False) = True Then
            dataExport("jd", JdCod)
        End If
    End Sub
    ''' <summary>
    ''' Writes the year's sn&lt;Yy&gt; table to a per-year file, with sn_sinbunnum replaced by its
    ''' DecryptValue result.
    ''' </summary>
    Private Sub SnExport(ByVal Yy As String)
        Dim SnCod As String, sn As String

        sn = "sn" & Yy

        '년도별 수납
        SnCod = ExpDir & "\수납" & Yy & ".txt"
        If TableExist(myCon, "", WSREC.DBDir, sn, False) = True Then
            dataExport(sn, SnCod, "sn_sinbunnum", "snsinbunnum", , "sn_enctype")
        End If
    End Sub
    ''' <summary>
    ''' Splits one month table into rows with jy_dd below '16' and the rest, and writes both into
    ''' FileName through a local writer shared by the two calls. The wSql argument is overwritten
    ''' here, and since FieldName arrives empty from JinryoExport, both WHERE clauses reach the
    ''' query. When both halves have rows, the file holds two header rows.
    ''' </summary>
    Private Sub dataExportSlice(ByVal tableName As String, ByVal FileName As String, Optional ByVal FieldName As String = "", Optional ByVal AliasName As String = "", Optional ByVal wSql As String = "", Optional ByVal encType As String = "")
        Dim CreateYN As Boolean = False
        Dim Wr As StreamWriter = Nothing

        wSql = " WHERE jy_dd < '16' "
        ' CreateYN starts False, so the first call that has rows opens the file, and the second
        ' then appends to the same writer.
        dataExportToOne(Wr, tableName, FieldName, AliasName, encType, wSql, FileName, True, CreateYN)

        wSql = " WHERE jy_dd >= '16' "
        dataExportToOne(Wr, tableName, FieldName, AliasName, encType, wSql, FileName, True, CreateYN)

        lblInfo.Text = ""
        If Wr IsNot Nothing Then Wr.Close()


    End Sub
    ''' <summary>
    ''' Uses the same row format as dataExport but writes through the caller's writer. When CreateYN
    ''' is False and the query has rows, it opens FileName fresh, replacing any old file, and sets
    ''' CreateYN, so later calls with the same writer and flag append. Every call writes its own
    ''' header row, and wSql is added only when FieldName is empty.
    ''' </summary>
    Private Sub dataExportToOne(ByRef Wr As StreamWriter, ByVal TableName As String, Optional ByVal FieldName As String = "", Optional ByVal AliasName As String = "", Optional ByVal encType As String = "", Optional ByVal wSql As String = "", Optional ByVal FileName As String = "", Optional ByVal JinryoTbl As Boolean = False, Optional ByRef CreateYN As Boolean = False)
        Dim Sql As String, tbl As DataTable
        Dim i As Integer, tmpStr As String, tmpField As String
        Dim df As Double, Persent As Double

        Dim saups As String = Strings.Left(cmbSaup.Text, 2)
        Bar.Value = 0 : Bar.Text = "0%"
        If Trim(FieldName) <> "" Then
            Sql = " SELECT *, " & Decryptsql(FieldName, AliasName) & " FROM " & TableName & " "
        Else
            Sql = " SELECT * FROM " & TableName & " "
            If Trim(wSql) <> "" Then
                Sql = Sql & wSql
            End If
        End If
        If JinryoTbl = False Then
            tbl = My_SELECT(myCon, Sql, WSREC.DBDir)
        Else
            tbl = My_SELECT(myCon, Sql, IIf(optYang.Checked = True, "jinryo" & saups, "han" & saups))
        End If

        ' An empty result neither opens nor writes anything, and leaves Wr and CreateYN as they
        ' were.
        If tbl.Rows.Count = 0 Then
            tbl = Nothing
            lblInfo.Text = FileName & "으로 Exporting할 Data가 없습니다."
            Exit Sub
        End If

        If CreateYN = False Then
            Wr = New StreamWriter(FileName, False, Encoding.GetEncoding("ks_c_5601-1987"))
            CreateYN = True
        End If

        lblInfo.Text = FileName & " Data Exporting..."

        tmpStr = ""
        For i = 0 To tbl.Columns.Count - 1
            If Not (Trim(FieldName) <> "" And UCase(AliasName) = UCase(tbl.Columns(i).ColumnName)) Then
                If Trim(tmpStr) = "" Then
                    tmpStr = tbl.Columns(i).ColumnName
                Else
                    tmpStr = tmpStr & vbTab & tbl.Columns(i).ColumnName
                End If
            End If
        Next
        Wr.WriteLine(tmpStr)

        df = tbl.Rows.Count
        i = 0 : Persent = 0
        For Each R As DataRow In tbl.Rows
            DoEvents(100)
            Persent += 1
            tmpStr = ""
            For c = 0 To tbl.Columns.Count - 1
                If Not (Trim(FieldName) <> "" And UCase(AliasName) = UCase(tbl.Columns(c).ColumnName)) Then
                    tmpField = ""
                    If Trim(FieldName) <> "" And UCase(FieldName) = UCase(tbl.Columns(c).ColumnName) Then
                        If Trim(R(AliasName).ToString) <> "" Then
                            tmpField = DecryptValue(Trim(R(AliasName).ToString), Trim(R(encType).ToString))
                        Else
                            tmpField = Trim(R(c).ToString)
                        End If
                    Else
                        tmpField = Trim(R(c).ToString)
                    End If
                    tmpField = Replace(tmpField, vbCr, "\r") : tmpField = Replace(tmpField, vbLf, "\n")
                    If tbl.Columns(c).DataType.Name = "String" Then
                        tmpField = Chr(34) & tmpField & Chr(34)
                    End If

                    If Trim(tmpStr) = "" Then
                        tmpStr = tmpField
                    Else
                        tmpStr = tmpStr & vbTab & tmpField
                    End If
                End If
            Next
            Wr.WriteLine(tmpStr)

            i = Persent / df * 100
            Bar.Value = i : Bar.Text = i & "%"

        Next
        ' The writer is left open; closing it is up to the caller once all its calls are done.
        lblInfo.Text = ""

        tbl = Nothing
    End Sub
#End Region

#Region "control event"
    ''' <summary>
    ''' Reloads cmbSaup when the user picks a side: optHan uses SaupLoad's default (the &gt;= '80'
    ''' filter), while optYang passes False. The returned flag is ignored, so an empty list just
    ''' disables the combo.
    ''' </summary>
    Private Sub optHan_Click(sender As Object, e As EventArgs) Handles optYang.Click, optHan.Click
        If FormLoad = False Then Exit Sub

        If sender.Name.ToString = optHan.Name Then
            SaupLoad()
        Else
            SaupLoad(False)
        End If
    End Sub


    Private Sub tabExport_Click(sender As Object, e As EventArgs) Handles tabExport.Click
        If FormLoad = False Then Exit Sub
        ' Index 1 is the tab holding the date fields, so clicking it puts focus on the start year.
        If tabExport.SelectedTabIndex = 1 Then txtSyy.Focus()
    End Sub


    ''' <summary>
    ''' On Enter, checks the text against the same literal cmdStart_Click uses. A match enables the
    ''' tabs and moves focus to cmdStart; anything else disables the tabs.
    ''' </summary>
    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        If FormLoad = False Then Exit Sub
        Dim KeyCode As Keys = e.KeyCode

        Select Case KeyCode
            Case Keys.Enter
                If UCase(Trim(txtPassword.Text)) = "%CLICK45901%" Then
                    tabExport.Enabled = True
                    cmdStart.Focus()
                Else
                    tabExport.Enabled = False
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Enter and Down move forward with Tab, and Up moves back with Shift+Tab. Enter on the end
    ''' month jumps straight to cmdStart.
    ''' </summary>
    Private Sub cmbSaup_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbSaup.KeyDown, txtSyy.KeyDown, txtSmm.KeyDown, txtEyy.KeyDown, txtEmm.KeyDown
        Dim oName As String = CType(sender, Control).Name
        If FormLoad = False Then Exit Sub

        Select Case e.KeyCode
            Case Keys.Enter
                If oName <> txtEmm.Name Then
                    System.Windows.Forms.SendKeys.Send("{TAB}")
                Else
                    cmdStart.Focus()
                End If
            Case Keys.Up
                System.Windows.Forms.SendKeys.Send("+{TAB}")
            Case Keys.Down
                System.Windows.Forms.SendKeys.Send("{TAB}")
        End Select
        Exit Sub

    End Sub
    Private Sub cmbSaup_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbSaup.KeyPress
        If FormLoad = False Then Exit Sub
        If e.KeyChar = ChrW(13) Then
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub txtSyy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSyy.KeyPress, txtSmm.KeyPress, txtEmm.KeyPress, txtEyy.KeyPress
        If FormLoad = False Then Exit Sub

        ' Lets through digits and control keys such as Backspace and Enter. Every other character,
        ' a minus sign included, is discarded.
        If (e.KeyChar <> ChrW(13) AndAlso Not Char.IsDigit(e.KeyChar)) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Pads the month to two digits when focus leaves, e.g. "3" becomes "03". An empty or
    ''' non-numeric entry becomes "00", which the date checks later reject.
    ''' </summary>
    Private Sub txtSmm_Leave(sender As Object, e As EventArgs) Handles txtSmm.Leave, txtEmm.Leave
        Dim oName As String = CType(sender, DevComponents.DotNetBar.Controls.TextBoxX).Name
        If FormLoad = False Then Exit Sub

        Dim inputText As String = Trim(sender.Text)
        sender.Text = Format(Val(inputText), "00")
    End Sub
    ''' <summary>
    ''' A single switch for the six record buttons, used by cmdGanho_Click to block repeated clicks
    ''' during an export.
    ''' </summary>
    Private Sub ButtonEnabled(ByVal TF As Boolean)
        If TF = True Then
            cmdGanho.Enabled = True
            cmdLog.Enabled = True
            cmdPsyGroup.Enabled = True
            cmdPsyPersonal.Enabled = True
            cmdVital.Enabled = True
            cmdConsult.Enabled = True
        Else
            cmdGanho.Enabled = False
            cmdLog.Enabled = False
            cmdPsyGroup.Enabled = False
            cmdPsyPersonal.Enabled = False
            cmdVital.Enabled = False
            cmdConsult.Enabled = False
        End If
    End Sub

#End Region

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' The logout record is written before the form closes, with LogAuto cast to Integer.
        LoginLogInsert_Out(CInt(LogAuto), bUsrR, PGNAME)
        Me.Close()
    End Sub


End Class
