' Code-behind for the patient list screen: it reads the form's filter, list and option controls
' into strings through the interface properties, and passes each button, tab, double-click and lab
' search event on to the _cont controller. Which list sheet is active depends on the selected tab
' page, and the option buttons switch the radio-text types of the report and selector controls
' before reloading the list. The sheet in sprSk is turned into tab-joined code and name strings
' and filled back from arrays. The per-organ option handlers enable or disable their follow-up
' controls and clear any code already chosen.
Imports DevExpress.XtraEditors
Imports FarPoint.Win.Spread
Imports pelnodexCalculateStructure
Imports pelnodexModCommon.modCommon
Imports pelnodexModels
Imports pelnodexModComSpread.modComSpread

Partial Public Class frmOptEvalHemoPatient
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements IfrmOptEvalHemoPatient

    ''' <summary>
    ''' Resolves to the first list sheet only when tab page 0 is selected. Any other index, not only
    ''' 1, resolves to the sheet of sprListComplete.
    ''' </summary>
    Private ReadOnly Property Sv() As SheetView
        Get
            Dim intIndex As Integer
            intIndex = tabList.SelectedTabPageIndex
            If intIndex = 0 Then
                Sv = SvList1
            Else
                Sv = SvList2
            End If
        End Get
    End Property
    Private ReadOnly Property SvList1() As SheetView
        Get
            Return sprList.Sheets("Sheet1")
        End Get
    End Property
    Private ReadOnly Property SvList2() As SheetView
        Get
            Return sprListComplete.Sheets("Sheet1")
        End Get
    End Property

    Private ReadOnly Property sprSk1() As SheetView
        Get
            Return sprSk.Sheets("Sheet1")
        End Get
    End Property

    ''' <summary>
    ''' The getter returns only the first two characters of the combo text, so "01 xyz" gives "01".
    ''' The setter writes the value unchanged. Text shorter than two characters comes back whole.
    ''' </summary>
    Private Property Saup As String Implements IfrmOptEvalHemoPatient.Saup
        Get
            Saup = Strings.Left(cmbSaup.Text, 2)
        End Get
        Set(value As String)
            cmbSaup.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The same pattern as Saup, keeping the first four characters, so "2024 ..." gives "2024".
    ''' </summary>
    Private Property Year As String Implements IfrmOptEvalHemoPatient.Year
        Get
            Year = Strings.Left(cmbYear.Text, 4)
        End Get
        Set(value As String)
            cmbYear.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Gives "1" when optIb is checked and "2" in every other case, including when neither option
    ''' is checked.
    ''' </summary>
    Private ReadOnly Property Weibgu As String Implements IfrmOptEvalHemoPatient.Weibgu
        Get
            Weibgu = If(Me.optIb.Checked = False, "2", "1")
        End Get
    End Property
    Public Property Jinchal() As String Implements IfrmOptEvalHemoPatient.Jinchal
        Get
            Jinchal = cmbJinchal.Text
        End Get
        Set(ByVal value As String)
            cmbJinchal.Text = value
        End Set
    End Property
    ''' <summary>
    ''' SelectedTabPageIndex is an Integer that is implicitly converted, so callers receive text
    ''' such as "0" or "1".
    ''' </summary>
    Public ReadOnly Property Index() As String Implements IfrmOptEvalHemoPatient.Index
        Get
            Index = tabList.SelectedTabPageIndex
        End Get
    End Property
    Public ReadOnly Property Chart As String Implements IfrmOptEvalHemoPatient.Chart
        Get
            Chart = txtChart.Text
        End Get
    End Property

    Private Sub cmbYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbYear.SelectedIndexChanged
        _cont.ChangeSelectCombobox()
    End Sub
    ''' <summary>
    ''' Sets the radio-text type of grpcount1 through grpcount6 according to optIb.
    ''' ControlCollection returns Nothing for an unknown key, so the loop stops at the first missing
    ''' name and leaves later groups untouched. A control with a matching name of another type would
    ''' make CType throw.
    ''' </summary>
    Private Sub RadioTextTypes()
        If optIb.Checked = True Then
            For intCount = 1 To 6
                Dim grp = CType(grpReport1.Controls($"grpcount{intCount}"), RadioTextGroupControl)
                If IsNothing(grp) Then Exit Sub
                grp.RadioTextType = RadioTextType.입원
            Next
        Else
            For intCount = 1 To 6
                Dim grp = CType(grpReport1.Controls($"grpcount{intCount}"), RadioTextGroupControl)
                If IsNothing(grp) Then Exit Sub
                grp.RadioTextType = RadioTextType.외래
            Next
        End If
    End Sub

    ''' <summary>
    ''' The selector's radio type and visibility follow optWe, but RadioTextTypes follows optIb, so
    ''' the two can be driven by different options. Both date ranges are cleared before the radio
    ''' status is refreshed and the list is reloaded, so the reload does not use stale dates.
    ''' </summary>
    Private Sub ChangeRadioControl()

        If optWe.Checked = True Then
            RadioTextTypes()
            StateOpionSelector1.RadioTextType = RadioTextType.외래
            StateOpionSelector1.RadioVisible = True
        Else
            RadioTextTypes()
            StateOpionSelector1.RadioTextType = RadioTextType.입원
            StateOpionSelector1.RadioVisible = False
        End If
        grpTerm1.DteClear()
        grpTerm2.DteClear()
        Call Raidostatus()
        _cont.ListLoad()
    End Sub
    ''' <summary>
    ''' Joins every non-blank code in sprSk, with the names of those rows, into tab-separated
    ''' strings returned through the ByRef arguments. For rows "A01", "", "B02" the codes become
    ''' "A01&lt;tab&gt;B02". The function returns True only when at least one code was found, and
    ''' both strings are reset first, so no earlier content leaks in.
    ''' </summary>
    Private Function spreadToSkCode(ByRef skCodes As String, ByRef skNames As String) As Boolean
        skCodes = ""
        skNames = ""
        For inti As Integer = 0 To sprSk1.RowCount - 1
            Dim skCode = Trim(CellX(sprSk1, inti, "상병코드").Value)
            If Trim(skCode) <> "" Then
                Dim skName = Trim(CellX(sprSk1, inti, "상병명칭").Value)
                skCodes = If(Trim(skCodes) = "", skCode, $"{skCodes}{vbTab}{skCode}")
                skNames = If(Trim(skNames) = "", skName, $"{skNames}{vbTab}{skName}")
            End If
        Next
        spreadToSkCode = Trim(skCodes) <> ""
    End Function
    ''' <summary>
    ''' Resizes the sheet to exactly the number of codes, which drops any extra rows. skNames must
    ''' have at least as many elements as skCodes, or the name lookup goes out of range.
    ''' </summary>
    Private Sub skDisplay(ByVal skCodes() As String, ByVal skNames() As String)
        sprSk1.RowCount = skCodes.Count
        For inti As Integer = 0 To sprSk1.RowCount - 1
            CellX(sprSk1, inti, "상병코드").Value = skCodes(inti)
            CellX(sprSk1, inti, "상병명칭").Value = skNames(inti)
        Next
    End Sub
    ''' <summary>
    ''' Splits at the first space only, so "K70 alcoholic liver" gives the parts "K70" and
    ''' "alcoholic liver". The ?. lets a missing part stay Nothing instead of failing on Trim.
    ''' Success means the code part has non-whitespace content.
    ''' </summary>
    Private Function TryGetCodeName(cmb As ComboBoxEdit, ByRef code As String, ByRef name As String) As Boolean
        Dim values = cmb.Text.Split({" "c}, 2)
        code = [get](values, 0)?.Trim()
        name = [get](values, 1)?.Trim()
        TryGetCodeName = Not String.IsNullOrWhiteSpace(code)
    End Function
#Region "LoadSearchButton"
#Region "혈색소"
    ''' <summary>
    ''' Each search handler below passes a fixed key to LabResultShow, and the keys must match the
    ''' ones the controller expects.
    ''' </summary>
    Private Sub sprHb_SearchButtonClicked() Handles sprHb.SearchButtonClicked
        _cont.LabResultShow("HB")
    End Sub
#End Region
#Region "혈소판수"
    Private Sub sprPlt_SearchButtonClicked() Handles sprPlt.SearchButtonClicked
        _cont.LabResultShow("PLT")
    End Sub
#End Region
#Region "총단백질"
    Private Sub sprTp_SearchButtonClicked() Handles sprTp.SearchButtonClicked
        _cont.LabResultShow("TP")
    End Sub
#End Region
#Region "알부민"
    Private Sub sprAlb_SearchButtonClicked() Handles sprAlb.SearchButtonClicked
        _cont.LabResultShow("ALB")
    End Sub
#End Region
#Region "혈당"
    Private Sub sprGlu_SearchButtonClicked() Handles sprGlu.SearchButtonClicked
        _cont.LabResultShow("GLU")
    End Sub
#End Region
#Region "요소질소"
    Private Sub sprBun_SearchButtonClicked() Handles sprBun.SearchButtonClicked
        _cont.LabResultShow("BUN")
    End Sub
#End Region
#Region "요산"
    Private Sub sprUa_SearchButtonClicked() Handles sprUa.SearchButtonClicked
        _cont.LabResultShow("UA")
    End Sub
#End Region
#Region "Na"
    Private Sub sprNa_SearchButtonClicked() Handles sprNa.SearchButtonClicked
        _cont.LabResultShow("NA")
    End Sub
#End Region
#Region "K"
    Private Sub sprK_SearchButtonClicked() Handles sprK.SearchButtonClicked
        _cont.LabResultShow("K")
    End Sub
#End Region
#Region "Ca*P"
    Private Sub sprCaP_SearchButtonClicked() Handles sprCaP.SearchButtonClicked
        _cont.LabResultShow("CAP")
    End Sub
#End Region
#Region "TIBC"
    Private Sub sprTibc_SearchButtonClicked() Handles sprTibc.SearchButtonClicked
        _cont.LabResultShow("TIBC")
    End Sub
#End Region
#Region "Fe"
    Private Sub sprFe_SearchButtonClicked() Handles sprFe.SearchButtonClicked
        _cont.LabResultShow("FE")
    End Sub
#End Region
#Region "페리틴"
    Private Sub sprFerritin_SearchButtonClicked() Handles sprFerritin.SearchButtonClicked
        _cont.LabResultShow("FERRITIN")
    End Sub
#End Region
#Region "PTH"
    Private Sub sprPth_SearchButtonClicked() Handles sprPth.SearchButtonClicked
        _cont.LabResultShow("PTH")
    End Sub
#End Region
#Region "HbA1c"
    Private Sub sprHbA1c_SearchButtonClicked() Handles sprHbA1c.SearchButtonClicked
        _cont.LabResultShow("HBA1C")
    End Sub
#End Region
#Region "chestpa"
    Private Sub sprChestPA_SearchButtonClicked() Handles sprChestPA.SearchButtonClicked
        _cont.LabResultShow("CHESTPA")
    End Sub
#End Region
#Region "투석일수(월)"
    ''' <summary>
    ''' This one is a button click, not a spread search button, but it reaches the same controller
    ''' method.
    ''' </summary>
    Private Sub btnDIlsu_Click(sender As Object, e As EventArgs) Handles btnDIlsu.Click
        _cont.LabResultShow("투석일수")
    End Sub
#End Region
#Region "Crearinine"
    Private Sub sprCre_SearchButtonClicked() Handles sprCre.SearchButtonClicked
        _cont.LabResultShow("CREA")
    End Sub
#End Region
#End Region
#Region "SpreadDoubleClick"
    ''' <summary>
    ''' Header clicks are ignored. Each grid passes its own sheet rather than Sv, so the row index
    ''' always refers to the grid that was clicked.
    ''' </summary>
    Private Sub sprList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellDoubleClick
        If e.ColumnHeader = False Then _cont.SprList_DblClick(SvList1, e.Row)
    End Sub
    Private Sub sprListComplete_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprListComplete.CellDoubleClick
        If e.ColumnHeader = False Then _cont.SprList_DblClick(SvList2, e.Row)
    End Sub
#End Region
#Region "Save"
    ''' <summary>
    ''' The form is cleared and the list reloaded only when the save reports success, so a failed
    ''' save keeps the user's input.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If _cont.HdlSave() Then
            Clear()
            _cont.ListLoad()
        End If
    End Sub

#End Region
#Region "Delete"
    ''' <summary>
    ''' Same success-gated clear and reload as saving.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If _cont.HdlDelete() Then
            Clear()
            _cont.ListLoad()
        End If
    End Sub
#End Region
#Region "Clear"
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Clear()
    End Sub

#End Region
#Region "SheetChange"
    ''' <summary>
    ''' Switching tabs changes what Sv resolves to, so the list is reloaded for the newly shown
    ''' sheet.
    ''' </summary>
    Private Sub tabList_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabList.SelectedPageChanged
        _cont.ListLoad()
    End Sub
    ''' <summary>
    ''' Skipped while _isLoading is set, so setting options during loading does not trigger a
    ''' reload.
    ''' </summary>
    Private Sub optWe_CheckedChanged(sender As Object, e As EventArgs) Handles optWe.CheckedChanged
        If _isLoading Then Exit Sub
        ChangeRadioControl()
    End Sub
#End Region
#Region "종료"
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
#End Region

#Region "상병"
    ''' <summary>
    ''' Wired to optHeart0 but reads optHeart1, so the four yes/no controls and the code combo are
    ''' usable only while optHeart1 is checked. The combo's value is cleared on every change,
    ''' whether it is being enabled or disabled.
    ''' </summary>
    Private Sub optHeart0_CheckedChanged(sender As Object, e As EventArgs) Handles optHeart0.CheckedChanged
        Dim b = optHeart1.Checked
        YesOrNoControl1.Use = b
        YesOrNoControl2.Use = b
        YesOrNoControl3.Use = b
        YesOrNoControl4.Use = b
        Me.cmbHe_skCode.Enabled = b
        Me.cmbHe_skCode.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern for the brain group: the state of optBrain1 drives one yes/no control and
    ''' cmbBr_skCode.
    ''' </summary>
    Private Sub optBrain0_CheckedChanged(sender As Object, e As EventArgs) Handles optBrain0.CheckedChanged
        Dim b = optBrain1.Checked
        YesOrNoControl5.Use = b
        Me.cmbBr_skCode.Enabled = b
        Me.cmbBr_skCode.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern, with optLiver1 driving YesOrNoControl6 and cmbLi_skCode.
    ''' </summary>
    Private Sub optLiver0_CheckedChanged(sender As Object, e As EventArgs) Handles optLiver0.CheckedChanged
        Dim b = optLiver1.Checked
        YesOrNoControl6.Use = b
        Me.cmbLi_skCode.Enabled = b
        Me.cmbLi_skCode.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Same pattern, with optStomach1 driving YesOrNoControl7 and cmbSt_skCode.
    ''' </summary>
    Private Sub optStomach0_CheckedChanged(sender As Object, e As EventArgs) Handles optStomach0.CheckedChanged
        Dim b = optStomach1.Checked
        YesOrNoControl7.Use = b
        Me.cmbSt_skCode.Enabled = b
        Me.cmbSt_skCode.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Same pattern, with optLungs1 driving YesOrNoControl8 and cmbLu_skCode.
    ''' </summary>
    Private Sub optLungs0_CheckedChanged(sender As Object, e As EventArgs) Handles optLungs0.CheckedChanged
        Dim b = optLungs1.Checked
        YesOrNoControl8.Use = b
        Me.cmbLu_skCode.Enabled = b
        Me.cmbLu_skCode.EditValue = Nothing
    End Sub

#End Region

End Class
