' Moves patient data between the hemodialysis evaluation form's controls and record objects: it
' reads and writes rows of the patient list sheet, fills the detail controls from a
' HemoDialysisListRecord, and sends lab results to the spread control for each test. HemoListLoad
' writes each targerChartRecord through listSpreadInsert, and spreadRowRead reads a row back in
' the same column layout. hdlDisplay fills every detail section from one record. The
' year-dependent controls (lab spreads and the six monthly count groups) take the form's Year only
' when ChangeControl검사월, ChangeYearForSpreads and ChangeControlGroup are called, so call these
' after Year changes.
Option Explicit On

Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevExpress.XtraEditors
Imports pelnodexCalculateStructure
Imports pelnodexControls
Imports pelnodexModels
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports pelnodexVarSetup
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports FarPoint.Win
Imports GrapeCity.Win.PluginInputMan
Imports elveNix.ModOptEnalHemoDialysis
Imports ConvenientLib
Imports DevComponents.DotNetBar.Controls
Imports FarPoint.Win.Spread.Model
Imports GrapeCity.Spreadsheet
Imports System.Drawing
Imports DevExpressLib.ComboBoxEditL.Extensions

Partial Public Class frmOptEvalHemoPatient
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements IfrmOptEvalHemoPatient
    ''' <summary>
    ''' Reads one list row into a new record by column caption. A blank chart number returns at once
    ''' with only Chart set, so callers can treat that as an empty row.
    ''' </summary>
    Public Function spreadRowRead(sv As SheetView, Row As Integer) As targerChartRecord Implements IfrmOptEvalHemoPatient.spreadRowRead
        Dim rtn = New targerChartRecord

        rtn.Chart = Trim(CellX(sv, Row, "차트번호").Value)
        If Trim(rtn.Chart) = "" Then
            Return rtn
        End If

        rtn.Suname = Trim(CellX(sv, Row, "수진자명").Value)
        rtn.Sex = Trim(CellX(sv, Row, "성").Value)
        ' Dashes are stripped so dates go back to the yyyyMMdd form that listSpreadInsert formats,
        ' e.g. "1980-01-02" becomes "19800102".
        rtn.birthDay = Replace(CellX(sv, Row, "생년월일").Value, "-", "")
        rtn.Ibymd = Replace(CellX(sv, Row, "입원일자").Value, "-", "")
        ' Val gives 0 for blank or non-numeric text, so such a cell reads as non-automatic.
        rtn.hdlAuto = Val(CellX(sv, Row, "Auto").Value)
        rtn.Saup = Trim(CellX(sv, Row, "사업").Value)
        rtn.Weibgu = Trim(CellX(sv, Row, "외/입").Value)
        ' The cell holds Jinchal, a space and the doctor name, as listSpreadInsert writes it, so
        ' only the first two characters come back, e.g. "01 docname" gives "01".
        rtn.Jinchal = Strings.Left(CellX(sv, Row, "진료실").Value, 2)

        Return rtn
    End Function
    
    ''' <summary>
    ''' Only these three spreads take Year here; ChangeYearForSpreads sets the Year of the other lab
    ''' spreads.
    ''' </summary>
    Private Sub ChangeControl검사월() Implements IfrmOptEvalHemoPatient.ChangeControl검사월
        sprVas.Year = Me.Year
        sprCaP.Year = Me.Year
        sprLabMonth.Year = Me.Year
    End Sub

    ''' <summary>
    ''' Fills each of the seven disease combos from the same sprSk1 rows, so all of them offer the
    ''' same code list.
    ''' </summary>
    Private Sub CmbSkcodecomboset() Implements IfrmOptEvalHemoPatient.CmbSkcodecomboset
        Me.SkComboSet(cmbHe_skCode)
        Me.SkComboSet(cmbBr_skCode)
        Me.SkComboSet(cmbDi_skCode)
        Me.SkComboSet(cmbLi_skCode)
        Me.SkComboSet(cmbLu_skCode)
        Me.SkComboSet(cmbSt_skCode)
        Me.SkComboSet(cmbTu_skCode)

        '2024.02.28
        _cont.JinchalComboLoad(cmbJinchal)
    End Sub

    ''' <summary>
    ''' Rebuilds one combo from sprSk1: it clears the items, adds a single-space entry first so that
    ''' no code can be chosen, then adds one item per row that has a code.
    ''' </summary>
    Private Sub SkComboSet(cmbObj As ComboBoxEdit) Implements IfrmOptEvalHemoPatient.SkComboSet
        Dim i As Integer
        Dim skCode As String, skName As String
        If sprSk1.RowCount < 0 Then
            Return
        End If

        '콤보상자는 내용을 지우고
        cmbObj.Properties.Items.Clear()

        skCode = cmbObj.Text

        cmbObj.AddItem(" ")
        For i = 0 To sprSk1.RowCount - 1
            ' Rows with a blank code are skipped, so the combo holds only the blank entry plus the
            ' coded rows.
            skCode = Trim(CellX(sprSk1, i, "상병코드").Value)
            If Trim(skCode) = "" Then
                Continue For
            End If

            skName = Trim(CellX(sprSk1, i, "상병명칭").Value)
            ' The item value is the bare code, and the display text is the code, two spaces and
            ' the name.
            cmbObj.AddItem(skCode, $"{skCode}  {skName}")
        Next
    End Sub

    ''' <summary>
    ''' Returns the value of the status or cause selector, converted to a string. Any other name
    ''' returns "".
    ''' </summary>
    Private Function optionIndexSeek(optName As String, Optional startIndex As Integer = 1) As String Implements IfrmOptEvalHemoPatient.optionIndexSeek
        Dim i As Integer

        Select Case Trim(optName)
            Case "optStatus"
                i = StateOpionSelector1.Value
            Case "optCause"
                i = StateOpionSelector2.Value
            Case Else
                Return ""
        End Select

        Return i
    End Function

    ''' <summary>
    ''' Writes one record into list row `row`. The row must already exist, which HemoListLoad
    ''' ensures by setting RowCount first.
    ''' </summary>
    Public Sub listSpreadInsert(otcR As targerChartRecord, row As Integer) Implements IfrmOptEvalHemoPatient.listSpreadInsert
        CellX(Sv, row, "차트번호").Value = otcR.Chart
        CellX(Sv, row, "수진자명").Value = otcR.Suname
        CellX(Sv, row, "성").Value = otcR.Sex
        ' The stored yyyyMMdd value is shown with dashes through the mask, e.g. "19800102" becomes
        ' "1980-01-02".
        CellX(Sv, row, "생년월일").Value = sFormat(otcR.birthDay, "0000-00-00")
        ' The admission date is written only when 외/입 is "1". Otherwise the cell is cleared.
        If Trim(otcR.Weibgu) = "1" Then CellX(Sv, row, "입원일자").Value = sFormat(otcR.Ibymd, "0000-00-00") Else CellX(Sv, row, "입원일자").Value = ""

        CellX(Sv, row, "Auto").Value = otcR.hdlAuto
        CellX(Sv, row, "사업").Value = otcR.Saup
        CellX(Sv, row, "외/입").Value = otcR.Weibgu
        CellX(Sv, row, "진료실").Value = otcR.Jinchal + " " + otcR.docName

        '2023.01.16:
        '자동 일 경우는 색깔을 블루로 표시
        Dim hdlYn As Boolean
        ' Any nonzero hdlAuto counts as automatic, e.g. 1 turns the row blue and 0 leaves it
        ' black.
        hdlYn = (otcR.hdlAuto = 0) = False
        Sv.Rows(row).ForeColor = If(hdlYn = True, Color.Blue, Color.Black)
    End Sub

    ''' <summary>
    ''' Fills the detail panel from one record, section by section. Some controls are set only when
    ''' the record has a value, so they keep what a previous patient left in them.
    ''' </summary>
    Private Sub hdlDisplay(ohdlR As HemoDialysisListRecord) Implements IfrmOptEvalHemoPatient.hdlDisplay
        
        txtChart.Text = ohdlR.Chart
        txtSuname.Text = ohdlR.Suname
        txtSex.Text = ohdlR.Sex
        txtBirthday.Text = sFormat(ohdlR.birthDay, "0000-00-00")

        If Trim(ohdlR.Weibgu) = "1" Then txtIbymd.Text = sFormat(ohdlR.Ibymd, "0000-00-00")

        cmbJinchal.Text = $"{ohdlR.Jinchal} {ohdlR.docName}"

        '상병 Display
        If UBound(ohdlR.skCodes) >= 0 Then
            Me.skDisplay(ohdlR.skCodes, ohdlR.SkNames)
        End If

        ' This is a string comparison, so "1" to "9" pass, while "0" or blank leave the selector
        ' unchanged.
        If Trim(ohdlR.Status) > "0" Then StateOpionSelector1.Value = ohdlR.Status

        Const appLastRow = 6
        ' Looks up grpCount1 to grpCount6 by name, and skips a month whose Gubun entry is Nothing.
        For i = 1 To appLastRow
            Dim g = DirectCast(grpReport1.Controls($"grpCount{i}"), RadioTextGroupControl)
            If IsNothing(ohdlR.Gubun(i)) = False Then
                g.Value = ohdlR.Gubun(i)
                g.Count = ohdlR.Count(i)
            End If
        Next 
        grpTerm1.Value = ohdlR.First1
        grpTerm1.Ymd = ohdlR.Firstymd1

        grpTerm2.Value = ohdlR.First2
        grpTerm2.Ymd = ohdlR.Firstymd2

        If Trim(ohdlR.Cause) > "0" Then StateOpionSelector2.Value = ohdlR.Cause
        
        'Disease
        '심장질환
        If Trim(ohdlR.Heart) = "1" Then
            optHeart1.Checked = True
            cmbHe_skCode.Text = skCodeMake(ohdlR.he_skCode) + " " + ohdlR.he_skName
            ' Heart is the only disease with four sub-answers, held in YesOrNoControl1 to
            ' YesOrNoControl4 inside grpDisease0.
            For i = 1 To 4
                Dim Y = DirectCast(grpDisease0.Controls($"YesOrNoControl{i}"), YesOrNoControl)
                Y.Value = ohdlR.he_Gubun(i)
            Next
        Else
            optHeart0.Checked = True
        End If

        '뇌혈관질환
        If Trim(ohdlR.Brain) = "1" Then
            optBrain1.Checked = True
            cmbBr_skCode.Text = skCodeMake(ohdlR.br_skCode) + " " + ohdlR.br_skName
            ' Val turns a blank or non-numeric Gubun into 0.
            YesOrNoControl5.Value = Val(ohdlR.br_Gubun)
        Else
            optBrain0.Checked = True
        End If
        '간질환
        If Trim(ohdlR.Liver) = "1" Then
            optLiver1.Checked = True
            cmbLi_skCode.Text = skCodeMake(ohdlR.li_skCode) + " " + ohdlR.li_skName
            YesOrNoControl6.Value = Val(ohdlR.li_Gubun)
        Else
            optLiver0.Checked = True
        End If
        '위장관질환
        If Trim(ohdlR.Stomach) = "1" Then
            optStomach1.Checked = True
            cmbSt_skCode.Text = skCodeMake(ohdlR.st_skCode) + " " + ohdlR.st_skName
            YesOrNoControl7.Value = Val(ohdlR.st_Gubun)
        Else
            optStomach0.Checked = True
        End If
        '호흡기질환
        If Trim(ohdlR.Lungs) = "1" Then
            optLungs1.Checked = True
            cmbLu_skCode.Text = skCodeMake(ohdlR.lu_skCode) + " " + ohdlR.lu_skName
            YesOrNoControl8.Value = Val(ohdlR.lu_Gubun)
        Else
            optLungs0.Checked = True
        End If
        '종욋질환
        If Trim(ohdlR.Tumor) = "1" Then
            optTumor1.Checked = True
            cmbTu_skCode.Text = skCodeMake(ohdlR.tu_skCode) + " " + ohdlR.tu_skName
            YesOrNoControl9.Value = Val(ohdlR.tu_Gubun)
        Else
            optTumor0.Checked = True
        End If
        '당뇨병질환
        If Trim(ohdlR.Diabetic) = "1" Then
            optDiabetic1.Checked = True
            cmbDi_skCode.Text = skCodeMake(ohdlR.di_skCode) + " " + ohdlR.di_skName
            YesOrNoControl10.Value = Val(ohdlR.di_Gubun)
        Else
            optDiabetic0.Checked = True
        End If
        '장애질환
        If Trim(ohdlR.Disability) = "1" Then
            optDisability1.Checked = True
            For i = 1 To 10
                ' Disability type boxes 1 to 10 are only ever checked here, never cleared.
                If Trim(ohdlR.disTypes(i)) = "1" Then ChkDisType(i).Checked = True
            Next
        Else
            optDisability0.Checked = True
        End If

        'Height
        txtHeight.Text = ohdlR.Height

        '체중
        sprWeight.weightDisplay(ohdlR.wg_Check, ohdlR.before_Weight, ohdlR.after_Weight)
        ' Weight, adequacy, Vas, lab and drug sections each pass their fields to the display
        ' method of their own spread control.
        sprAppropriate.appropriateDisplay(ohdlR.Appropriate, ohdlR.ap_Date, ohdlR.ap_Value1, ohdlR.ap_Value2)

        'Vas Display
        sprVas.vasDisplay(ohdlR.Vas_1, ohdlR.Vas_1_1, ohdlR.Vas_2, ohdlR.Vas_2_1, ohdlR.Vas_3, ohdlR.Vas_3_1)

        'Lab Display
        sprHb.hbDisplay(ohdlR.Hb, ohdlR.hb_Date, ohdlR.hb_Value)
        sprPlt.DisplayCol2(ohdlR.Plt)
        sprTp.DisplayCol2(ohdlR.Tp)
        sprAlb.DisplayCol3(ohdlR.Alb, ohdlR.alb_Value)
        sprGlu.DisplayCol2(ohdlR.Glu)
        sprBun.DisplayCol2(ohdlR.Bun)
        sprCre.DisplayCol3(ohdlR.Cre, ohdlR.cre_Value)
        sprUa.DisplayCol2(ohdlR.Ua)
        sprNa.DisplayCol2(ohdlR.Na)
        sprK.DisplayCol2(ohdlR.K)
        sprCaP.capDisplay(ohdlR.CaP, ohdlR.ca_Date, ohdlR.p_Date, ohdlR.ca_Value, ohdlR.p_Value)
        sprTibc.DisplayCol2(ohdlR.Tibc)
        sprFe.DisplayCol2(ohdlR.Fe)
        sprFerritin.DisplayCol2(ohdlR.Ferritin)
        sprPth.DisplayCol2(ohdlR.Pth)
        sprHbA1c.DisplayCol2(ohdlR.HbA1c)

        'Chest_PA
        sprChestPA.DisplayCol2(ohdlR.ChestPA)

        'LabMonth Display
        sprLabMonth.labMonthDisplay(ohdlR.HBsAg, ohdlR.hbsag_Months, ohdlR.HBsAb, ohdlR.hbsab_Months, ohdlR.HCVAb, ohdlR.hcvab_Months, ohdlR.Ekg, ohdlR.ekg_Months)

        '=========================================================
        '3개월 transport
        '=========================================================
        sprHDrug.hdrugDisplay(ohdlR.HDrug, ohdlR.hdrug_Date)

    End Sub

    '2022.07.05
    '    - 단순히 count 설정만 필요한 검사항목의 경우 별도의 프로시저를 제작
    '    - 월 count를 설정한다.
    Private Sub HemoCountSetting(lrR() As LabResultRecord, labName As String) Implements IfrmOptEvalHemoPatient.HemoCountSetting
        ' Marks the monthly count group that matches each dialysis-day result date.
        Dim vRN As Integer
        Dim ipb As Boolean
        ipb = optIb.Checked
        ' Starts at index 1, so element 0 of the array is never read.
        For i As Integer = 1 To UBound(lrR)
            vRN = _cont.SpreadRowSeek(lrR(i).Ymd)
            ' A return of 0 means the date matches no month group, so that result is skipped.
            If vRN = 0 Then
                Continue For
            End If

            Dim g = DirectCast(grpReport1.Controls($"grpCount{vRN}"), RadioTextGroupControl)
            g.Value = "1"
            ' A value of 8 or more is shown as the count, and CInt rounds it, e.g. "12.7" becomes
            ' 13. A smaller value turns the group's Use off.
            If Val(lrR(i).Values) >= 8 Then
                g.TextCount = CInt(Val(lrR(i).Values))
            Else
                g.Use = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sends one test's results to its spread by upper-cased name. Names that match no case are
    ''' ignored.
    ''' </summary>
    Private Sub LabResultSetting(labName As String, lrList As List(Of LabResultRecord)) Implements IfrmOptEvalHemoPatient.LabResultSetting
        Dim lrR = lrList.ToArray

        Select Case UCase(labName)
            Case "HB"
                sprHb.LabSpreadSetting(lrR, labName)
            Case "PLT"
                sprPlt.LabSpreadSetting(lrR, labName)
            Case "TP"
                sprTp.LabSpreadSetting(lrR, labName)
            Case "ALB"
                sprAlb.LabSpreadSetting(lrR, labName)
            Case "GLU"
                sprGlu.LabSpreadSetting(lrR, labName)
            Case "BUN"
                sprBun.LabSpreadSetting(lrR, labName)
            ' The result name for creatinine is "CREA", but it goes to sprCre.
            Case "CREA"
                sprCre.LabSpreadSetting(lrR, labName)
            Case "UA"
                sprUa.LabSpreadSetting(lrR, labName)
            Case "NA"
                sprNa.LabSpreadSetting(lrR, labName)
            Case "K"
                sprK.LabSpreadSetting(lrR, labName)
            Case "CAP"
                sprCaP.LabSpreadSetting(lrR, labName)
            Case "TIBC"
                sprTibc.LabSpreadSetting(lrR, labName)
            Case "FE"
                sprFe.LabSpreadSetting(lrR, labName)
            Case "FERRITIN"
                sprFerritin.LabSpreadSetting(lrR, labName)
            Case "PTH"
                sprPth.LabSpreadSetting(lrR, labName)
            Case "HBA1C"
                sprHbA1c.LabSpreadSetting(lrR, labName)
            Case "CHESTPA"
                sprChestPA.LabSpreadSetting(lrR, labName)
            ' These four tests share one month-based spread, which tells them apart by labName.
            Case "HBSAG", "HBSAB", "HCVAB", "EKG"
                sprLabMonth.labSpreadSettingMonth(lrR, labName)   ' HBsAg labResult 검사월 Display 2023.08.02
            ' Dialysis-day counts fill the monthly count groups instead of a spread.
            Case "투석일수"
                HemoCountSetting(lrR, labName)
        End Select
    End Sub

    '2023.01.11
    '     -년도 변경에 따른 SPREAD 로직 묶음
    Public Sub ChangeYearForSpreads() Implements IfrmOptEvalHemoPatient.ChangeYearForSpreads
        Dim Spreads As LabDatesYnControl() = {sprWeight, sprAppropriate, sprAlb, sprBun, sprHb, sprPlt, sprTp, sprGlu, sprBun,
            sprCre, sprUa, sprNa, sprK, sprTibc, sprFe, sprPth, sprHbA1c, sprChestPA, sprHDrug, sprFerritin}
        For Each s In Spreads
            ' Val reads only the leading digits, so "2024년" gives 2024.
            s.Year = Val($"{Year}년")
        Next
    End Sub

    ''' <summary>
    ''' Sizing the sheet first gives every insert an existing row. Rows are filled in list order
    ''' from 0, and an empty list leaves zero rows.
    ''' </summary>
    Public Sub HemoListLoad(otcR As List(Of targerChartRecord)) Implements IfrmOptEvalHemoPatient.HemoListLoad
        Sv.RowCount = otcR.Count
        Dim sr As Integer
        For Each oneOTC In otcR
            listSpreadInsert(oneOTC, sr)
            sr += 1
        Next
    End Sub

    ''' <summary>
    ''' Builds the group list on first use, then titles each group with the year and month.
    ''' </summary>
    Public Sub ChangeControlGroup() Implements IfrmOptEvalHemoPatient.ChangeControlGroup
        If _radioTextGroups Is Nothing Then
            _radioTextGroups = New List(Of RadioTextGroupControl) From {grpCount1, grpCount2, grpCount3, grpCount4, grpCount5, grpCount6}
        End If
        For Each g In _radioTextGroups
            ' The month is the last character of the control name, e.g. grpCount3 with Year 2024
            ' gives "2024년 3월". This holds only for single-digit suffixes.
            Dim month As Integer = CInt(Strings.Right(g.Name, 1))
            g.GroupTitle = $"{Year}년 {month}월"
        Next
    End Sub
    
End Class
