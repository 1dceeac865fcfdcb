' Connects the hemodialysis base-data form to its controller: the IHemoDialysisBase properties
' expose the form's combos, text boxes and check boxes as strings and integers, and button, grid
' and combo events are forwarded to `_cont`. SetController must run before FirstSetting or any
' event, since every handler calls `_cont`. The selected tab (Index) picks one of four spread
' sheets through Sv and the column layout used there. The controller fills that sheet with
' DisplayhdbRListLoad, and on a row double-click it can read the row back with SpreadToType, which
' mirrors the same per-tab column mapping.
Imports pelnodexModels.Cs2002
Imports pelnodexModComSpread
Imports pelnodexModCommon
Imports FarPoint.Win.Spread

Partial Public Class frmOptEvalHemoBase
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Implements IHemoDialysisBase


    ''' <summary>
    ''' The getter keeps only the first two characters of the combo text, so the `"{0} 사업자"` text
    ''' written by FirstSetting yields the bare two-character code, e.g. "01 사업자" gives "01". The
    ''' setter writes the value unchanged.
    ''' </summary>
    Private Property Saup As String Implements IHemoDialysisBase.Saup
        Set(value As String)
            cmbSaup.Text = value
        End Set
        Get
            Return Microsoft.VisualBasic.Left(cmbSaup.Text, 2)
        End Get
    End Property

    ''' <summary>
    ''' The getter keeps only the first four characters, so text written by FirstSetting as `"{0}년"`
    ''' with a four-digit year returns just those four digits without the suffix.
    ''' </summary>
    Private Property Year As String Implements IHemoDialysisBase.Year
        Set(value As String)
            cmbYear.Text = value
        End Set
        Get
            Return Microsoft.VisualBasic.Left(cmbYear.Text, 4)
        End Get
    End Property

    ''' <summary>
    ''' Maps the selected tab to its sheet: 0 to 3 give Sv1 to Sv4. Any other index, such as -1 when
    ''' no tab is selected, gives Nothing, and every CellX call in this class goes through this
    ''' property.
    ''' </summary>
    Private ReadOnly Property Sv As SheetView
        Get
            Select Case Index
                Case 0
                    Return Sv1
                Case 1
                    Return Sv2
                Case 2
                    Return Sv3
                Case 3
                    Return Sv4
            End Select
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Each SheetView property reads its spread's ActiveSheet at call time rather than caching it.
    ''' </summary>
    Public ReadOnly Property Sv1 As SheetView
        Get
            Return sprList1.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property Sv2 As SheetView
        Get
            Return sprList2.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property Sv3 As SheetView
        Get
            Return sprList3.ActiveSheet
        End Get
    End Property

    Private ReadOnly Property Sv4 As SheetView
        Get
            Return sprList4.ActiveSheet
        End Get
    End Property


    ''' <summary>
    ''' Drives the choice of sheet in Sv, the column layout in SpreadToType, and the combo returned
    ''' by CmbIndexbox.
    ''' </summary>
    Private ReadOnly Property Index As Integer Implements IHemoDialysisBase.Index
        Get
            Return tabBase.SelectedIndex
        End Get
    End Property

    Public Property Doctor As String Implements IHemoDialysisBase.Doctor
        Get
            Return cmbDoctor.Text
        End Get
        Set(value As String)
            cmbDoctor.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The combo text is read as fixed-width: characters 1 to 20 are the name, padded, and
    ''' everything from position 21 on is the code. For example, a name padded to 20 characters
    ''' followed by "D01" gives the trimmed name here and "D01" from DoctorCode.
    ''' </summary>
    Public ReadOnly Property DoctorName As String Implements IHemoDialysisBase.DoctorName
        Get
            Return Trim(Microsoft.VisualBasic.Left(Doctor, 20))
        End Get
    End Property

    ''' <summary>
    ''' Mid returns an empty string when the text is shorter than 21 characters, so a text without a
    ''' code part yields "".
    ''' </summary>
    Public ReadOnly Property DoctorCode As String Implements IHemoDialysisBase.DoctorCode
        Get
            Return Trim(Mid(Doctor, 21))
        End Get
    End Property

    Public Property Nurse As String Implements IHemoDialysisBase.Nurse
        Get
            Return cmbNurse.Text
        End Get
        Set(value As String)
            cmbNurse.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Same 20-character name / code-from-21 layout as DoctorName and DoctorCode.
    ''' </summary>
    Public ReadOnly Property NurseName As String Implements IHemoDialysisBase.NurseName
        Get
            Return Trim(Microsoft.VisualBasic.Left(Nurse, 20))
        End Get
    End Property

    Public ReadOnly Property NurseCode As String Implements IHemoDialysisBase.NurseCode
        Get
            Return Trim(Mid(Nurse, 21))
        End Get
    End Property

    ''' <summary>
    ''' Val reads only the leading numeric part and returns 0 for blank or non-numeric text, e.g.
    ''' "12abc" gives 12. The setter shows 0 as an empty box, so a blank field reads back as 0 and
    ''' is written back as blank.
    ''' </summary>
    Public Property Day As Integer Implements IHemoDialysisBase.Day
        Get
            Return CInt(Val(txtDay.Text))
        End Get
        Set(value As Integer)
            txtDay.Text = If(value = 0, "", value)
        End Set
    End Property

    Public Property WorkDay As String Implements IHemoDialysisBase.WorkDay
        Get
            Return txtWorkDay.Text
        End Get
        Set(value As String)
            txtWorkDay.Text = value
        End Set
    End Property

    Public Property OnlyDay As String Implements IHemoDialysisBase.OnlyDay
        Get
            Return txtOnlyDay.Text
        End Get
        Set(value As String)
            txtOnlyDay.Text = value
        End Set
    End Property

    Public Property Day1 As String Implements IHemoDialysisBase.Day1
        Get
            Return txtDay1.Text
        End Get
        Set(value As String)
            txtDay1.Text = value
        End Set
    End Property

    Public Property WorkDay1 As String Implements IHemoDialysisBase.WorkDay1
        Get
            Return txtWorkDay1.Text
        End Get
        Set(value As String)
            txtWorkDay1.Text = value
        End Set
    End Property

    Public Property OnlyDay1 As String Implements IHemoDialysisBase.OnlyDay1
        Get
            Return txtOnlyDay1.Text
        End Get
        Set(value As String)
            txtOnlyDay1.Text = value
        End Set
    End Property

    Public Property EquipCount As String Implements IHemoDialysisBase.EquipCount
        Get
            Return txtEquipCount.Text
        End Get
        Set(value As String)
            txtEquipCount.Text = value
        End Set
    End Property

    Public Property BEquipCount As String Implements IHemoDialysisBase.BEquipCount
        Get
            Return txtBEquipCount.Text
        End Get
        Set(value As String)
            txtBEquipCount.Text = value
        End Set
    End Property

    Public Property BCount As String Implements IHemoDialysisBase.BCount
        Get
            Return txtBCount.Text
        End Get
        Set(value As String)
            txtBCount.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Flags are stored as "1" or "0". In the setter only exactly "1" checks the box, and any other
    ''' value, including Nothing, unchecks it. The getter always returns "0" or "1". ErEquip2 to
    ''' ErEquip5 and Water1 to Water3 follow the same rule.
    ''' </summary>
    Public Property ErEquip1 As String Implements IHemoDialysisBase.ErEquip1
        Set(value As String)
            If value = "1" Then
                chkErEquip1.Checked = True
            Else
                chkErEquip1.Checked = False
            End If
        End Set
        Get
            If chkErEquip1.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    Public Property ErEquip2 As String Implements IHemoDialysisBase.ErEquip2
        Set(value As String)
            If value = "1" Then
                chkErEquip2.Checked = True
            Else
                chkErEquip2.Checked = False
            End If
        End Set
        Get
            If chkErEquip2.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    Public Property ErEquip3 As String Implements IHemoDialysisBase.ErEquip3
        Set(value As String)
            If value = "1" Then
                chkErEquip3.Checked = True
            Else
                chkErEquip3.Checked = False
            End If
        End Set
        Get
            If chkErEquip3.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    Public Property ErEquip4 As String Implements IHemoDialysisBase.ErEquip4
        Set(value As String)
            If value = "1" Then
                chkErEquip4.Checked = True
            Else
                chkErEquip4.Checked = False
            End If
        End Set
        Get
            If chkErEquip4.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    Public Property ErEquip5 As String Implements IHemoDialysisBase.ErEquip5
        Set(value As String)
            If value = "1" Then
                chkErEquip5.Checked = True
            Else
                chkErEquip5.Checked = False
            End If
        End Set
        Get
            If chkErEquip5.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    ''' <summary>
    ''' Passed through as raw text, with no numeric conversion unlike Day.
    ''' </summary>
    Public Property Ilsu As String Implements IHemoDialysisBase.Ilsu
        Get
            Return txtIlsu.Text
        End Get
        Set(value As String)
            txtIlsu.Text = value
        End Set
    End Property

    Public Property NightIlsu As String Implements IHemoDialysisBase.NightIlsu
        Get
            Return txtNightIlsu.Text
        End Get
        Set(value As String)
            txtNightIlsu.Text = value
        End Set
    End Property

    Public Property Water1 As String Implements IHemoDialysisBase.Water1
        Set(value As String)
            If value = "1" Then
                chkWater1.Checked = True
            Else
                chkWater1.Checked = False
            End If
        End Set
        Get
            If chkWater1.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    Public Property Water2 As String Implements IHemoDialysisBase.Water2
        Set(value As String)
            If value = "1" Then
                chkWater2.Checked = True
            Else
                chkWater2.Checked = False
            End If
        End Set
        Get
            If chkWater2.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property

    Public Property Water3 As String Implements IHemoDialysisBase.Water3
        Set(value As String)
            If value = "1" Then
                chkWater3.Checked = True
            Else
                chkWater3.Checked = False
            End If
        End Set
        Get
            If chkWater3.Checked = False Then
                Return "0"
            Else
                Return "1"
            End If
        End Get
    End Property


    ''' <summary>
    ''' Both people combos are emptied before the reload, so entries from the previous tab cannot
    ''' remain when DoctorComboLoad fills them again.
    ''' </summary>
    Private Sub tabBase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabBase.SelectedIndexChanged
        cmbDoctor.Properties.Items.Clear()
        cmbNurse.Properties.Items.Clear()
        TabBase_Click()
    End Sub



    ''' <summary>
    ''' The order is clear the inputs, refill the doctor or nurse combo, then reload the grid for
    ''' the newly selected tab.
    ''' </summary>
    Private Sub TabBase_Click()
        _cont.HdbClear()
        _cont.DoctorComboLoad()
        _cont.ListLoad()
    End Sub

    ''' <summary>
    ''' The refresh runs only when HdbDelete reports success, so a failed or cancelled delete leaves
    ''' the grid and inputs as they were.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If _cont.HdbDelete Then
            _cont.RelistLoadClear()
        End If
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        _cont.RelistLoadClear()
    End Sub

    ''' <summary>
    ''' One handler serves all four grids and ignores header double-clicks. Only the row number goes
    ''' to the controller, so the row is later read against the sheet of the selected tab (Sv), not
    ''' the sender.
    ''' </summary>
    Private Sub sprList1_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList2.CellDoubleClick, sprList1.CellDoubleClick, sprList3.CellDoubleClick, sprList4.CellDoubleClick
        If Not e.ColumnHeader Then
            _cont.SprList_DblClick(e.Row)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the doctor and nurse combos. IlsuCheck is skipped while `_isLoading` is True.
    ''' </summary>
    Private Sub cmbDoctor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDoctor.SelectedIndexChanged, cmbNurse.SelectedIndexChanged
        If _isLoading = False Then
            _cont.IlsuCheck()
        End If
    End Sub

    ''' <summary>
    ''' Changing the year reloads the list for the current tab.
    ''' </summary>
    Private Sub cmbYear_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbYear.SelectedValueChanged
        _cont.ListLoad()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        _cont.Save()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the controller that every event handler and FirstSetting call into, so this must be
    ''' called before the form is used.
    ''' </summary>
    Public Sub SetController(optEvalController As OptEvalHemoBaseController) Implements IHemoDialysisBase.SetController
        _cont = optEvalController

    End Sub

    ''' <summary>
    ''' Sets the row count to the list size, so an empty list leaves the sheet with no rows. Rows
    ''' are written to the sheet of the selected tab through Sv, while the column layout follows the
    ''' Index argument, which hides the Index property inside this method.
    ''' </summary>
    Public Sub DisplayhdbRListLoad(Index As Integer, ohd As List(Of Hemodialysisbase)) Implements IHemoDialysisBase.DisplayhdbRListLoad
        Sv.RowCount = ohd.Count
        ' The row counter starts at the Integer default of 0 and advances once per record.
        Dim i As Integer
        For Each p In ohd
            CellX(Sv, i, "해당년도").Value = p.Year
            Select Case Index
                Case 2
                    CellX(Sv, i, "혈액투석기대수").Value = p.Day
                    CellX(Sv, i, "B형감염환자격리용대수").Value = p.WorkDay
                    CellX(Sv, i, "B형감염환자수").Value = p.Onlyday
                    ' Each character position of Etc1 drives one check column, e.g. "10100" checks
                    ' the first and third. Mid returns "" past the end of the string, so a short
                    ' Etc1 leaves the later columns unchecked.
                    CellX(Sv, i, "산소공급장치보유").Value = Mid(p.Etc1, 1, 1) = "1"
                    CellX(Sv, i, "흡인기보유").Value = Mid(p.Etc1, 2, 1) = "1"
                    CellX(Sv, i, "기관내삽관장비보유").Value = Mid(p.Etc1, 3, 1) = "1"
                    CellX(Sv, i, "심전도기보유").Value = Mid(p.Etc1, 4, 1) = "1"
                    CellX(Sv, i, "제세동기보유").Value = Mid(p.Etc1, 5, 1) = "1"
                    CellX(Sv, i, "사업").Value = p.Saup
                ' Tabs 0 and 1 share the layout and differ only in the name column and the column
                ' that receives Onlyday.
                Case 0, 1
                    CellX(Sv, i, "코드").Value = p.Code
                    If Index = 0 Then
                        CellX(Sv, i, "의사명").Value = p.Name
                        CellX(Sv, i, "투석전문재직일수").Value = p.Onlyday
                    Else
                        CellX(Sv, i, "간호사명").Value = p.Name
                        CellX(Sv, i, "2년이상경력재직일수").Value = p.Onlyday
                    End If
                    CellX(Sv, i, "재직일수").Value = p.Day
                    CellX(Sv, i, "근무일수").Value = p.Workday
                    CellX(Sv, i, "사업").Value = p.Saup
                ' Tab 3 reads only the first three flag positions of etc1.
                Case 3
                    CellX(Sv, i, "투석일수").Value = p.Day
                    CellX(Sv, i, "야간투석일수").Value = p.WorkDay
                    CellX(Sv, i, "미생물검사시행").Value = Mid(p.etc1, 1, 1) = "1"
                    CellX(Sv, i, "내독소검사시행").Value = Mid(p.etc1, 2, 1) = "1"
                    CellX(Sv, i, "미세물질검사시행").Value = Mid(p.etc1, 3, 1) = "1"
                    CellX(Sv, i, "사업").Value = p.Saup
            End Select

            i += 1
        Next

    End Sub

    ''' <summary>
    ''' Reverses DisplayhdbRListLoad for one row of the selected tab's sheet. Numeric columns pass
    ''' through Val, so a blank cell becomes 0. The check columns are packed into Etc1 in the same
    ''' position order used when displaying.
    ''' </summary>
    Public Function SpreadToType(Row As Integer) As Object Implements IHemoDialysisBase.SpreadToType
        Dim ohd As New HemoDialysisBaseRecord
        Dim etc1(4) As String

        ' Resets the record first, so fields the current tab does not map keep their cleared
        ' values rather than leftover data.
        ohd.Clear()

        ohd.Year = Val(CellX(Sv, Row, "해당년도").Value)

        Select Case Index
            Case 2
                ohd.Day = Val(CellX(Sv, Row, "혈액투석기대수").Value)
                ohd.workDay = Val(CellX(Sv, Row, "B형감염환자격리용대수").Value)
                ohd.OnlyDay = Val(CellX(Sv, Row, "B형감염환자수").Value)
                ' The cell value is converted to Boolean for the If, so a checked cell gives "1"
                ' and an unchecked or empty cell gives "0". Joined, five flags such as True,
                ' False, True, False, False become "10100".
                etc1(0) = If(CellX(Sv, Row, "산소공급장치보유").Value, "1", "0")
                etc1(1) = If(CellX(Sv, Row, "흡인기보유").Value, "1", "0")
                etc1(2) = If(CellX(Sv, Row, "기관내삽관장비보유").Value, "1", "0")
                etc1(3) = If(CellX(Sv, Row, "심전도기보유").Value, "1", "0")
                etc1(4) = If(CellX(Sv, Row, "제세동기보유").Value, "1", "0")
                ohd.Saup = CellX(Sv, Row, "사업").Value
                ohd.Etc1 = Join(etc1, "")
                Return ohd
            Case 0, 1
                ohd.Code = CellX(Sv, Row, "코드").Value
                If Index = 0 Then
                    ohd.Name = CellX(Sv, Row, "의사명").Value
                    ohd.onlyDay = Val(CellX(Sv, Row, "투석전문재직일수").Value)
                Else
                    ohd.Name = CellX(Sv, Row, "간호사명").Value
                    ohd.onlyDay = Val(CellX(Sv, Row, "2년이상경력재직일수").Value)
                End If
                ohd.Day = Val(CellX(Sv, Row, "재직일수").Value)
                ohd.workDay = Val(CellX(Sv, Row, "근무일수").Value)
                ohd.Saup = CellX(Sv, Row, "사업").Value
                Return ohd
            Case 3
                ohd.Day = Val(CellX(Sv, Row, "투석일수").Value)
                ohd.workDay = Val(CellX(Sv, Row, "야간투석일수").Value)
                ' Only three of the five slots are filled here. The unfilled slots add nothing to
                ' Join, so checks True, False, True give "101".
                etc1(0) = If(CellX(Sv, Row, "미생물검사시행").Value, "1", "0")
                etc1(1) = If(CellX(Sv, Row, "내독소검사시행").Value, "1", "0")
                etc1(2) = If(CellX(Sv, Row, "미세물질검사시행").Value, "1", "0")
                ohd.Saup = CellX(Sv, Row, "사업").Value
                ohd.Etc1 = Join(etc1, "")
                Return ohd
        End Select

        Return ohd
    End Function

    ''' <summary>
    ''' Fills both combos, then writes texts in the display format that the Saup and Year getters
    ''' trim back. It returns False without loading anything if either combo has no items, and True
    ''' after the doctor combo and list are loaded. The result is a Boolean returned as Object.
    ''' </summary>
    Public Function FirstSetting(saup As String, year As String) As Object Implements IHemoDialysisBase.FirstSetting
        cmbSaup.AddItemsOfSaup(False)
        YearComboSet(cmbYear)

        cmbSaup.Text = String.Format("{0} 사업자", saup)
        cmbYear.Text = String.Format("{0}년", year)

        If cmbSaup.Properties.Items.Count = 0 Then
            Return False
        ElseIf cmbYear.Properties.Items.Count = 0 Then
            Return False
        Else
            _cont.DoctorComboLoad()
            _cont.ListLoad()

            Return True
        End If
    End Function

    ''' <summary>
    ''' Tab 0 returns the doctor combo, and every other tab, including 2 and 3, returns the nurse
    ''' combo.
    ''' </summary>
    Public Function CmbIndexbox() As DevExpress.XtraEditors.ComboBoxEdit Implements IHemoDialysisBase.CmbIndexbox
        If Index = 0 Then
            Return cmbDoctor
        Else
            Return cmbNurse
        End If
    End Function
End Class
