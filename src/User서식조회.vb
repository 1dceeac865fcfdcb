' A form picker shown as a grid that lists form codes, names and end dates from one of three
' sources, chosen by tab text, and passes chosen forms to its host by raising
' ClickedFormInserRowAdd with a code and a name. FormLoad always runs UseFormSet first, which
' rebuilds the common-form lists in _CfAuthModelCommon; FormsCommonLoad fills the grid from those
' lists and GiveAuthToJin reads them. Double-click, the context menus, checked rows and multi-row
' selection all end in the same event. GiveAuthToJin writes fixedformauth rows for the common
' forms and needs UseFormSet to have run first.
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports pelnodexVarSetup.clsVarSetup
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports System.Data.SqlClient


Public Class User서식조회
    ''' <summary>
    ''' Raised once per chosen form, with the code first and the name second; the host decides what
    ''' adding a form means.
    ''' </summary>
    Public Event ClickedFormInserRowAdd(form As String, formName As String)
    ''' <summary>
    ''' Holds the parallel lists built by UseFormSet that FormsCommonLoad and GiveAuthToJin read by
    ''' index.
    ''' </summary>
    Public _CfAuthModelCommon As New CFAuthModelCommon
    Public Property _TabText As String
    Private ReadOnly Property Sv As SheetView
        Get
            Return sprForms.ActiveSheet
        End Get
    End Property

    ''' <summary>
    ''' Recomputed on every read. The yyyyMMdd form makes string comparison match date order, so
    ''' "20240105" &lt; "20240110" compares as the dates do.
    ''' </summary>
    Public ReadOnly Property Ymd As String
        Get
            Return Format(Date.Today, "yyyyMMdd")
        End Get
    End Property

    ''' <summary>
    ''' Reads the active row, so the value follows whatever row the grid currently has focused.
    ''' </summary>
    Public ReadOnly Property Form As String
        Get
            Dim nRow As Integer = Sv.ActiveRowIndex
            Return CellX(Sv, nRow, "서식코드").Value
        End Get
    End Property

    Public ReadOnly Property FormName As String
        Get
            Dim nRow As Integer = Sv.ActiveRowIndex
            Return CellX(Sv, nRow, "서식명칭").Value
        End Get
    End Property

    Private _chkColumnVisible As Boolean = False
    Public Property ChkColumnVisible As Boolean
        Get
            Return _chkColumnVisible
        End Get
        Set(value As Boolean)
            ' Column 0 is the checkbox column. Showing it takes 90 pixels from the name and code
            ' columns (300→230, 120→100) so the total width stays the same.
            _chkColumnVisible = value
            Sv.Columns(0).Visible = value
            If value = True Then
                Sv.Columns("서식명칭").Width = 230
                Sv.Columns("서식코드").Width = 100
            Else
                Sv.Columns("서식명칭").Width = 300
                Sv.Columns("서식코드").Width = 120
            End If
        End Set
    End Property
    Private _isMenu As Boolean = False
    Public Property IsMenu As Boolean
        Get
            Return _isMenu
        End Get
        Set(value As Boolean)
            _isMenu = value
        End Set
    End Property
    Public Property TabText As String
        Get
            Return _TabText
        End Get
        Set(value As String)
            _TabText = value
        End Set
    End Property
    ''' <summary>
    ''' Header double-clicks are ignored so that only body rows can raise the add event.
    ''' </summary>
    Private Sub sprForms_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprForms.CellDoubleClick
        If e.ColumnHeader = False Then
            FormAdd()
        End If
    End Sub
    Public Sub FormAdd()
        Dim nRow As Integer = Sv.ActiveRowIndex
        Dim saCode As String = CellX(Sv, nRow, "서식코드").Value
        Dim saName As String = CellX(Sv, nRow, "서식명칭").Value
        ' A blank or whitespace-only code, as on an empty row, raises nothing.
        If Trim(saCode) = "" Then
            Return
        End If
        RaiseEvent ClickedFormInserRowAdd(saCode, saName)
    End Sub

    Public Sub FormLoad(TabText As String)
        ' Runs before every branch, so the common-form lists are refreshed even when another tab
        ' is loaded. Tab text matching no case leaves the grid as it was.
        UseFormSet()
        Select Case TabText
            Case "서식권한"
                FormsLoad서식()
            Case "제증명권한"
                FormsLoad제증명관리()
            Case "공통서식권한"
                FormsCommonLoad()
        End Select
    End Sub

    Public Function FormsLoad제증명관리() As Boolean
        Dim FormDt As DataTable = Nothing
        Dim sSql As String = ""
        Dim nCnt = 0

        ' The grid is cleared before the query. A failed or empty query therefore leaves an empty
        ' grid and returns False.
        Sv.RowCount = 0

        Try
            sSql = " SELECT cf_form, cf_formname,cf_jungji FROM certificateform 
      WHERE cf_jungji = '99991231' 
      GROUP BY cf_form 
      ORDER BY cf_form ASC "

            ' Any exception is logged with the SQL, and FormDt stays Nothing, which the check
            ' below turns into a False result.
            FormDt = My_SELECT(myCon, sSql, WSREC.DBDir)
        Catch ex As Exception
            ErrLog2(sSql, True)
        End Try

        If FormDt Is Nothing OrElse FormDt.Rows.Count = 0 Then
            FormDt = Nothing
            Return False
        Else
            Dim formcode As String = ""
            Dim formName As String = ""
            Dim formJungji As String = ""
            Sv.RowCount = FormDt.Rows.Count

            For Each row As DataRow In FormDt.Rows
                formcode = Trim(row("cf_form") & "")
                formName = Trim(row("cf_formname") & "")
                formJungji = Trim(row("cf_jungji") & "")

                CellX(Sv, nCnt, "서식명칭").Value = Trim(formName)
                CellX(Sv, nCnt, "서식코드").Value = Trim(formcode)
                CellX(Sv, nCnt, "종료일자").Value = Trim(formJungji)

                ' Rows whose end date is on or before today are shown in red. This is a plain
                ' string comparison on yyyyMMdd values.
                If Ymd >= formJungji Then
                    Sv.Cells(nCnt, 0, nCnt, Sv.ColumnCount - 1).ForeColor = Color.Red
                End If

                nCnt += 1
            Next

            FormDt = Nothing
            Return True
        End If
    End Function
    Private Sub sprForms_CellClick(sender As Object, e As CellClickEventArgs) Handles sprForms.CellClick
        Dim spd As FpSpread = CType(sender, FpSpread)

        ' Right-clicking a header beyond the checkbox column opens the search popup for that
        ' column, using the header text as its label.
        If e.Button = MouseButtons.Right AndAlso e.ColumnHeader AndAlso (e.Column > 0) Then

            SprSearchShow(spd, spd.ActiveSheetIndex, e.Column, spd.ActiveSheet.ColumnHeader.Cells(0, e.Column).Text) ' 검색팝업
        ElseIf e.Button = MouseButtons.Right AndAlso e.ColumnHeader = False AndAlso spd.Name = sprForms.Name AndAlso spd.ActiveSheet.SheetName = "서식조회" Then
            ' IsMenu only chooses which of the two context menus appears on a body right-click.
            If IsMenu = True Then
                mnuSub.Show(Control.MousePosition)
            Else
                baseMenu.Show(Control.MousePosition)
            End If
        ElseIf e.Button = MouseButtons.Left Then
            ' Checkbox clicks are toggled here by hand, by flipping the stored value.
            If e.Column = 0 Then
                Dim IsCheck As Boolean = CBool(Sv.Cells(e.Row, e.Column).Value)
                Sv.Cells(e.Row, e.Column).Value = Not IsCheck
            End If
            If e.ColumnHeader AndAlso e.Column = 0 Then
                SpreadCellclicked(spd, e)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Toggles every row's checkbox in the clicked column. The column Tag remembers the last state:
    ''' "1" means all checked, so the next click clears them all. Any other Tag, including none,
    ''' means the next click checks them all.
    ''' </summary>
    Private Sub SpreadCellclicked(Spread As FpSpread, e As CellClickEventArgs)
        Dim sheetview As SheetView = Spread.ActiveSheet

        If sheetview.Columns(e.Column).Tag = "1" Then
            For i = 0 To sheetview.RowCount - 1
                sheetview.Cells(i, e.Column).Value = False
            Next
            sheetview.Columns(e.Column).Tag = "0"
        Else
            For i = 0 To sheetview.RowCount - 1
                sheetview.Cells(i, e.Column).Value = True
            Next
            sheetview.Columns(e.Column).Tag = "1"
        End If

        sheetview = Nothing
    End Sub
    Private Sub 선택이동_Click(sender As Object, e As EventArgs) Handles 선택이동.Click
        FormBatchAdd("0")
    End Sub

    Private Sub 모두이동_Click(sender As Object, e As EventArgs) Handles 모두이동.Click
        FormBatchAdd("1")
    End Sub

    Private Sub 일괄추가_Click(sender As Object, e As EventArgs) Handles 일괄추가.Click
        SpreadGetSelection()
    End Sub
    ''' <summary>
    ''' Each selected range raises one event per row. Name and code are read by position from
    ''' columns 1 and 2, not by column name as FormAdd does, so this relies on that column order.
    ''' </summary>
    Public Sub SpreadGetSelection()
        For Each cr In Sv.GetSelections
            For i = cr.Row To cr.Row + cr.RowCount - 1
                Dim FormName As String = Sv.GetText(i, 1)
                Dim Form As String = Sv.GetText(i, 2)
                RaiseEvent ClickedFormInserRowAdd(Form, FormName)
            Next
        Next
    End Sub
    ''' <summary>
    ''' With "0", only rows whose column-0 checkbox is True are sent. Any other value sends every
    ''' row.
    ''' </summary>
    Public Sub FormBatchAdd(Gubun As String)
        Dim FormName As String
        Dim Form As String

        With sprForms.ActiveSheet
            For i = 0 To .RowCount - 1
                If Gubun = "0" Then
                    If .Cells(i, 0).Value = True Then
                        FormName = .GetText(i, 1)
                        Form = .GetText(i, 2)
                        RaiseEvent ClickedFormInserRowAdd(Form, FormName)
                    End If
                Else
                    FormName = .GetText(i, 1)
                    Form = .GetText(i, 2)
                    RaiseEvent ClickedFormInserRowAdd(Form, FormName)
                End If
            Next

        End With
    End Sub
    ''' <summary>
    ''' Finds members with user_bu '06' whose user_jungji is later than today. It then writes one
    ''' row per member per fixed form in CFUseFormGibon, so 3 members and 2 fixed forms give 6
    ''' statements. An empty CFUseFormGibon writes nothing.
    ''' </summary>
    Public Sub GiveAuthToJin(uUser As userRecord)
        Dim strSql As String

        strSql = String.Format(" SELECT user_id FROM member
             WHERE user_bu = '06' AND user_jungji > '{0}' ", DateTime.Now.ToString("yyyyMMdd"))
        Dim xdt = My_SELECT(myCon, strSql, WSREC.DBDir)
        If xdt.Rows.Count = 0 Then Exit Sub

        For Each row As DataRow In xdt.Rows
            For intI = 0 To _CfAuthModelCommon.CFUseFormGibon.Count - 1
                Dim userID As String = CStr(row("user_id"))
                Relpaceixedformauth(intI, userID, uUser)
            Next
        Next
    End Sub
    ''' <summary>
    ''' REPLACE INTO overwrites any existing row with the same key, so repeated runs refresh the
    ''' record instead of failing. The permission flags are written as '1' and ffa_dc as '0'. The
    ''' name is taken from CfUseFormName at the same index, which lines up because UseFormSet adds
    ''' the fixed forms before any others.
    ''' </summary>
    Private Sub Relpaceixedformauth(cnt As Integer, userID As String, uUser As userRecord)
        Dim strSql As String = String.Format(" REPLACE INTO fixedformauth 
                (ffa_id, ffa_formcode, ffa_formname, ffa_auth, ffa_read, ffa_insert, ffa_delete, ffa_print, ffa_dc,
                 ffa_inuser, ffa_upuser, ffa_dcuser, ffa_indate, ffa_update, ffa_dcdate, 
                 ffa_etc1, ffa_etc2, ffa_etc3, ffa_etc4, ffa_etc5)
                VALUES (
                '{0}',  '{1}', '{2}', '1', '1', '1', '1', '1', '0',
                '{3}', '', '', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '', '', 
                '', '', '', '', '') ", SqlText(userID), SqlText(_CfAuthModelCommon.CFUseFormGibon(cnt)), SqlText(_CfAuthModelCommon.CfUseFormName(cnt)), SqlText(uUser.ID))
        My_EXECUTE(myCon, strSql, WSREC.DBDir)
    End Sub
    ''' <summary>
    ''' Nothing becomes an empty string. Other values are escaped with MySqlHelper.EscapeString so
    ''' they can sit inside the single-quoted literals above.
    ''' </summary>
    Private Function SqlText(value As Object) As String
        If value Is Nothing Then Return ""
        Return Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(value.ToString())
    End Function
    Public Sub FormsCommonLoad()
        ' When common forms are disabled, the grid is neither cleared nor refilled.
        If WSREC.UseCommonForm = False Then Exit Sub
        With Sv
            .RowCount = 0
            .RowCount = _CfAuthModelCommon.CfUseForm.Count
            For i = 0 To _CfAuthModelCommon.CfUseForm.Count - 1
                CellX(Sv, i, "서식명칭").Value = _CfAuthModelCommon.CfUseFormName(i)
                CellX(Sv, i, "서식코드").Value = _CfAuthModelCommon.CfUseForm(i)
                ' Common forms carry no end date of their own, so the far-future "99991231" is
                ' shown and the row is never coloured.
                CellX(Sv, i, "종료일자").Value = "99991231"
            Next
        End With
    End Sub
    ''' <summary>
    ''' Builds three lists. Each enabled fixed form adds its code to both forms and formGibons, plus
    ''' its name. Rows from baselist add only a code and a name. Indexes of CfUseForm and
    ''' CfUseFormName therefore always match, and CFUseFormGibon matches their leading entries.
    ''' </summary>
    Public Sub UseFormSet(Optional Gibon As Boolean = False)
        Dim usefor = BaseListR.공통서식사용여부

        Dim forms As New List(Of String)
        Dim formNames As New List(Of String)
        Dim formGibons As New List(Of String)
        If usefor.Use낙상위험도평가도구 Then
            forms.Add("A1")
            formGibons.Add("A1")
            formNames.Add("낙상위험도평가")
        End If

        If usefor.Use낙상사고발생보고서 Then
            forms.Add("A2")
            formGibons.Add("A2")
            formNames.Add("낙상사고발생보고서")
        End If

        If usefor.Use욕창위험도평가기록지 Then
            forms.Add("B1")
            formGibons.Add("B1")
            formNames.Add("욕창위험도평가")
        End If

        If usefor.Use통증평가기록지 Then
            forms.Add("C1")
            formGibons.Add("C1")
            formNames.Add("통증정도평가")
        End If

        If usefor.UseMMSE Then
            forms.Add("D1")
            formGibons.Add("D1")
            formNames.Add("MMSE")
        End If

        If usefor.UseGDS Then
            forms.Add("E1")
            formGibons.Add("E1")
            formNames.Add("GDS")
        End If


        If usefor.UseCDR Then
            forms.Add("F1")
            formGibons.Add("F1")
            formNames.Add("CDR")
        End If

        If usefor.Use중증도판정도구 Then
            forms.Add("G1")
            formGibons.Add("G1")
            formNames.Add("중증도판정도구")
        End If

        ' Sorts by the number after the last 'P' in bl_code, so "P10" comes after "P2" rather than
        ' before it as plain text order would give.
        Dim sSql = " SELECT * FROM baselist where bl_gubun = 'CFuseAdd' and bl_etc2 = '1' order by substring_index(bl_code, 'P', -1) + 0 "

        Dim dt = My_SELECT(myCon, sSql, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
        Else
            For Each row As DataRow In dt.Rows
                forms.Add(Trim(row("bl_code") & ""))
                formNames.Add(Trim(row("bl_etc1") & ""))
            Next
        End If
        _CfAuthModelCommon.CfUseForm = forms
        _CfAuthModelCommon.CfUseFormName = formNames
        _CfAuthModelCommon.CFUseFormGibon = formGibons
    End Sub

    Private Function FormsLoad서식() As Boolean
        ' When Setup153 is "N", the method returns before clearing the grid, so earlier rows stay.
        If WSREC.Setup153 = "N" Then Return False
        Dim FormDt As DataTable = Nothing
        Dim sSql As String = ""
        Dim nCnt = 0

        Sv.RowCount = 0

        sSql = String.Format(" 
      SELECT mrf_code, mrf_name, mrf_eymd FROM mrform 
      WHERE mrf_eymd >= '{0}' 
      ORDER BY mrf_code ASC ", Ymd)

        ' This query goes to the "emr" database rather than WSREC.DBDir, and unlike the
        ' certificate load it has no exception handling.
        FormDt = My_SELECT(myCon, sSql, "emr")

        If FormDt.Rows.Count = 0 Then
            FormDt = Nothing
            Return False
        Else
            Dim formcode As String = ""
            Dim formName As String = ""
            Dim formJungji As String = ""
            With Sv
                .RowCount = FormDt.Rows.Count

                For Each row As DataRow In FormDt.Rows
                    formcode = Trim(row("mrf_code") & "")
                    formName = Trim(row("mrf_name") & "")
                    formJungji = Trim(row("mrf_eymd") & "")

                    CellX(Sv, nCnt, "서식명칭").Value = Trim(formName)
                    CellX(Sv, nCnt, "서식코드").Value = Trim(formcode)
                    CellX(Sv, nCnt, "종료일자").Value = Trim(formJungji)

                    ' The query already keeps only end dates on or after today. This strict
                    ' comparison marks a row red only if its trimmed end date is earlier than
                    ' today.
                    If Ymd > formJungji Then
                        .Cells(nCnt, 0, nCnt, .ColumnCount - 1).ForeColor = Color.Red
                    End If

                    nCnt += 1
                Next
            End With

            FormDt = Nothing
            Return True
        End If
    End Function
End Class
