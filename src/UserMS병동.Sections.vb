' Saves and loads ward settings for this user control: vital-sign min/max limits read from
' sprVital, ten patient-state labels with colors, and the order of prescription groups shown in
' sprNewBsDup. Each save builds a REPLACE INTO statement on baselist and runs it through
' My_EXECUTE, keyed by a group code ('VSS' for vitals, '11' for patient states) plus an item code,
' so saving again overwrites the earlier row. Loading reads back from the in-memory BaseListR data
' rather than querying baselist. The check-box handlers keep paired options mutually exclusive and
' switch whole groups of acting check boxes on or off.
Imports System.ComponentModel

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports FarPoint.Win.Spread

Imports pelnodexModCommon
Imports pelnodexModCommon.modCommon
Imports pelnodexModComSpread.modComSpread
Imports pelnodexVarSetup.clsVarSetup
Imports pelnodexCalculateStructure.clsCalculateStruct
Imports ConvenientLib.DataConversion
Imports pelnodexModels

Partial Public Class UserMS병동
    Inherits System.Windows.Forms.UserControl

    Implements IMasterSetting

    ''' <summary>
    ''' Fills a VitalStandard from cells located by row label and column label ("최고" for max, "최저"
    ''' for min), then writes each value as its own 'VSS' row. It returns True when every write
    ''' completes and False on any exception. If the sheet has no rows, nothing is written and True
    ''' is still returned.
    ''' </summary>
    Private Function VitalSignStandardSave() As Boolean
        Dim oVS As New BaseListRecord.VitalStandard
        Try
            With sprVital
                For ii As Integer = 0 To .Sheets(0).RowCount - 1
                    ' CellX is given the sheet, a row label and a column label. The cell values
                    ' are assigned without conversion into the VitalStandard properties.
                    oVS.BloodPressureHighMax = CellX(.Sheets(0), "혈압(고)", "최고").Value
                    oVS.BloodPressureHighMin = CellX(.Sheets(0), "혈압(고)", "최저").Value
                    oVS.BloodPressureLowMax = CellX(.Sheets(0), "혈압(저)", "최고").Value
                    oVS.BloodPressureLowMin = CellX(.Sheets(0), "혈압(저)", "최저").Value
                    oVS.PulseMax = CellX(.Sheets(0), "맥박", "최고").Value
                    oVS.PulseMin = CellX(.Sheets(0), "맥박", "최저").Value
                    oVS.RespirationMax = CellX(.Sheets(0), "호흡", "최고").Value
                    oVS.RespirationMin = CellX(.Sheets(0), "호흡", "최저").Value
                    oVS.WeightMax = CellX(.Sheets(0), "체중", "최고").Value
                    oVS.WeightMin = CellX(.Sheets(0), "체중", "최저").Value
                    oVS.HeightMax = CellX(.Sheets(0), "신장", "최고").Value
                    oVS.HeightMin = CellX(.Sheets(0), "신장", "최저").Value
                    oVS.BodyTempMax = CellX(.Sheets(0), "체온", "최고").Value
                    oVS.BodyTempMin = CellX(.Sheets(0), "체온", "최저").Value
                    oVS.BMIMax = CellX(.Sheets(0), "BMI", "최고").Value
                    oVS.BMIMin = CellX(.Sheets(0), "BMI", "최저").Value
                    oVS.BSTMax = CellX(.Sheets(0), "BST", "최고").Value
                    oVS.BSTMin = CellX(.Sheets(0), "BST", "최저").Value
                    oVS.SPO2Max = CellX(.Sheets(0), "SPO2", "최고").Value
                    oVS.SPO2Min = CellX(.Sheets(0), "SPO2", "최저").Value
                    oVS.InTakeMax = CellX(.Sheets(0), "InTake", "최고").Value
                    oVS.InTakeMin = CellX(.Sheets(0), "InTake", "최저").Value
                    oVS.UrineMax = CellX(.Sheets(0), "Urine", "최고").Value
                    oVS.UrineMin = CellX(.Sheets(0), "Urine", "최저").Value
                    oVS.StoolsMax = CellX(.Sheets(0), "Stools", "최고").Value
                    oVS.StoolsMin = CellX(.Sheets(0), "Stools", "최저").Value
                    oVS.TotalFluidsMax = CellX(.Sheets(0), "TotalFluids", "최고").Value
                    oVS.TotalFluidsMin = CellX(.Sheets(0), "TotalFluids", "최저").Value
                    oVS.BloodMax = CellX(.Sheets(0), "Blood", "최고").Value
                    oVS.BloodMin = CellX(.Sheets(0), "Blood", "최저").Value
                    oVS.AspirationMax = CellX(.Sheets(0), "Aspiration", "최고").Value
                    oVS.AspirationMin = CellX(.Sheets(0), "Aspiration", "최저").Value
                    oVS.DrainageMax = CellX(.Sheets(0), "Drainage", "최고").Value
                    oVS.DrainageMin = CellX(.Sheets(0), "Drainage", "최저").Value
                    oVS.VomitusMax = CellX(.Sheets(0), "Vomitus", "최고").Value
                    oVS.VomitusMin = CellX(.Sheets(0), "Vomitus", "최저").Value

                    ' Each bl_code is the matching VitalStandard property name, so the stored keys
                    ' line up with the record's fields. Rows written before an exception are not
                    ' rolled back.
                    SaveVitalSign("BloodPressureHighMax", oVS.BloodPressureHighMax)
                    SaveVitalSign("BloodPressureHighMin", oVS.BloodPressureHighMin)
                    SaveVitalSign("BloodPressureLowMax", oVS.BloodPressureLowMax)
                    SaveVitalSign("BloodPressureLowMin", oVS.BloodPressureLowMin)
                    SaveVitalSign("PulseMax", oVS.PulseMax)
                    SaveVitalSign("PulseMin", oVS.PulseMin)
                    SaveVitalSign("RespirationMax", oVS.RespirationMax)
                    SaveVitalSign("RespirationMin", oVS.RespirationMin)
                    SaveVitalSign("WeightMax", oVS.WeightMax)
                    SaveVitalSign("WeightMin", oVS.WeightMin)
                    SaveVitalSign("HeightMax", oVS.HeightMax)
                    SaveVitalSign("HeightMin", oVS.HeightMin)
                    SaveVitalSign("BodyTempMax", oVS.BodyTempMax)
                    SaveVitalSign("BodyTempMin", oVS.BodyTempMin)
                    SaveVitalSign("BMIMax", oVS.BMIMax)
                    SaveVitalSign("BMIMin", oVS.BMIMin)
                    SaveVitalSign("BSTMax", oVS.BSTMax)
                    SaveVitalSign("BSTMin", oVS.BSTMin)
                    SaveVitalSign("SPO2Max", oVS.SPO2Max)
                    SaveVitalSign("SPO2Min", oVS.SPO2Min)
                    SaveVitalSign("InTakeMax", oVS.InTakeMax)
                    SaveVitalSign("InTakeMin", oVS.InTakeMin)
                    SaveVitalSign("UrineMax", oVS.UrineMax)
                    SaveVitalSign("UrineMin", oVS.UrineMin)
                    SaveVitalSign("StoolsMax", oVS.StoolsMax)
                    SaveVitalSign("StoolsMin", oVS.StoolsMin)
                    SaveVitalSign("TotalFluidsMax", oVS.TotalFluidsMax)
                    SaveVitalSign("TotalFluidsMin", oVS.TotalFluidsMin)
                    SaveVitalSign("BloodMax", oVS.BloodMax)
                    SaveVitalSign("BloodMin", oVS.BloodMin)
                    SaveVitalSign("AspirationMax", oVS.AspirationMax)
                    SaveVitalSign("AspirationMin", oVS.AspirationMin)
                    SaveVitalSign("DrainageMax", oVS.DrainageMax)
                    SaveVitalSign("DrainageMin", oVS.DrainageMin)
                    SaveVitalSign("VomitusMax", oVS.VomitusMax)
                    SaveVitalSign("VomitusMin", oVS.VomitusMin)
                Next
            End With
            Return True
        Catch ex As Exception
            ' The exception itself is discarded, so the caller learns only that some step failed,
            ' not which value.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes one baselist row with bl_gubun 'VSS'. REPLACE INTO replaces any existing row that
    ''' shares a unique key with the new one.
    ''' </summary>
    Private Sub SaveVitalSign(ByVal bl_code As String, ByVal bl_value As String)
        Dim strSQL As String

        ' Backslashes and single quotes in the value are doubled so it stays inside its quoted
        ' literal; for example, O'Neil is sent as O''Neil. bl_code is not escaped, and the only
        ' callers shown pass fixed property names.
        strSQL = String.Format("REPLACE INTO baselist (bl_gubun, bl_code, bl_myung) " _
                             + "VALUES ('VSS', '{0}', '{1}')", bl_code, Replace(Replace(bl_value, "\", "\\"), "'", "''"))
        My_EXECUTE(myCon, strSQL, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Maps indexes 1 to 10 to the text boxes, and slot 0 is Nothing so each index equals the state
    ''' code saved by pStateSave. Any index outside 0..10 throws IndexOutOfRangeException.
    ''' </summary>
    Private ReadOnly Property txtPState(ByVal Idx As Integer) As TextBoxX
        Get
            Dim arr As TextBoxX() = {Nothing, txtPState1, txtPState2, txtPState3, txtPState4, txtPState5,
                                     txtPState6, txtPState7, txtPState8, txtPState9, txtPState10}
            Return arr(Idx)
        End Get
    End Property

    ''' <summary>
    ''' Same 1-based mapping as txtPState, here for the color pickers. Index 0 returns Nothing.
    ''' </summary>
    Private ReadOnly Property cpPState(ByVal Idx As Integer) As ColorPickerButton
        Get
            Dim arr As ColorPickerButton() = {Nothing, cpPState1, cpPState2, cpPState3, cpPState4, cpPState5,
                                              cpPState6, cpPState7, cpPState8, cpPState9, cpPState10}
            Return arr(Idx)
        End Get
    End Property

    ''' <summary>
    ''' Writes ten rows under bl_gubun '11', with bl_code 1 to 10, the trimmed label in bl_myung and
    ''' the color in bl_etc1 as "R,G,B" (pure red gives "255,0,0"). Blank slots are saved too, so
    ''' clearing a box overwrites the stored label with an empty one.
    ''' </summary>
    Private Sub pStateSave()
        Dim strSQL As String

        For ii As Integer = 1 To 10
            Dim p상태 As String = Trim(Me.txtPState(ii).Text)

            Dim pColor As String = ""
            ' A picker reset to Nothing holds Color.Empty, which saves as an empty color string.
            If Me.cpPState(ii).SelectedColor <> Color.Empty Then
                pColor = Me.cpPState(ii).SelectedColor.R & "," &
                            Me.cpPState(ii).SelectedColor.G & "," &
                            Me.cpPState(ii).SelectedColor.B
            End If

            strSQL = " REPLACE INTO baselist( "
            strSQL += " bl_gubun, bl_code, bl_myung, bl_user, bl_etc1, bl_etc2, bl_etc3, bl_etc4, bl_etc5 "
            strSQL += " ) VALUES ("
            ' ii is an integer and pColor holds only digits and commas, so only the label text
            ' needs the escaping.
            strSQL += " '11', '" & ii & "', '" & Replace(Replace(p상태, "\", "\\"), "'", "''") & "', '', '" & pColor & "', '', '', '', ''"
            strSQL += " ) "
            My_EXECUTE(myCon, strSQL, WSREC.DBDir)
        Next
    End Sub

    Private Sub PatientInfoSettingClear()
        For jj As Integer = 1 To 10
            Me.txtPState(jj).Text = ""
            ' Nothing for the Color structure is Color.Empty, which pStateSave treats as "no
            ' color".
            Me.cpPState(jj).SelectedColor = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Clears first so slots with no loaded data stay blank. The loop starts at 1, matching the
    ''' 1-based text box mapping. PStateArr may hold at most 11 elements, and PStateColors must be
    ''' at least as long as PStateArr.
    ''' </summary>
    Private Sub PatientInfoSettingLoad()
        PatientInfoSettingClear()

        If BaseListR.PStateArr Is Nothing Then Exit Sub

        For ii As Integer = 1 To BaseListR.PStateArr.Count - 1
            Me.txtPState(ii).Text = BaseListR.PStateArr(ii)
            Me.cpPState(ii).SelectedColor = BaseListR.PStateColors(ii)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the default order, discarding any unsaved rearrangement.
    ''' </summary>
    Private Sub btnNewBsDupReset_Click(sender As Object, e As EventArgs) Handles btnNewBsDupReset.Click
        NewBsDupSpreadInit(True)
    End Sub

    ''' <summary>
    ''' With Clear set, the grid is rebuilt from the default dictionary (code to group label) in its
    ''' enumeration order. Otherwise the saved 처방순서 entries are loaded sorted by Index, and when
    ''' there are none the grid is left as it is.
    ''' </summary>
    Private Sub NewBsDupSpreadInit(Optional Clear As Boolean = False)
        With Me.sprNewBsDup.Sheets(0)
            ' Static keeps this dictionary for the life of the control instance, so the kt query
            ' runs only on the first call.
            Static hcodes As Dictionary(Of String, String) = Me.GetDictHcodes
            Dim RecIndex As Integer = -1

            ' Each call fills the next row, starting at row 0 because RecIndex starts at -1. The
            ' raw code goes into the Value cell's Tag and the display text into its Value. For a
            ' code "03" found in hcodes, the display is "[03]" followed by its name. On a miss,
            ' TryGetValue sets item to Nothing, which VB compares equal to "", so the bare code is
            ' shown.
            Dim LoadProc As New Action(Of String, String)(
                Sub(Gubun, Value)
                    RecIndex += 1
                    Dim item As String = ""
                    hcodes.TryGetValue(Value, item)

                    .Cells(RecIndex, .Columns("구분").Index).Value = Gubun
                    .Cells(RecIndex, .Columns("Value").Index).Tag = Value
                    Dim 구분코드 As String = If(item <> "", "[" & Value & "]", "")
                    .Cells(RecIndex, .Columns("Value").Index).Value = 구분코드 + If(item <> "", item, Value)
                End Sub)

            If Clear Then
                Dim dic처방순서 As Dictionary(Of String, String) = BaseListR.병동.GetBaseDict_처방순서
                ' Resetting to 0 first removes leftover rows, so the row count equals the number
                ' of LoadProc calls.
                .RowCount = 0
                .RowCount = dic처방순서.Count
                For Each item In dic처방순서.Keys
                    LoadProc(dic처방순서(item), item)
                Next
            Else
                Dim dicCount As Integer = BaseListR.병동.처방순서.Count
                If dicCount > 0 Then
                    .RowCount = 0
                    .AddRows(0, dicCount)
                    ' Sorting by Index restores the saved order, and the key is passed as the code
                    ' that ends up in the cell Tag.
                    For Each dicBsDup In (From item In BaseListR.병동.처방순서 Order By item.Value.Index)
                        LoadProc(dicBsDup.Value.Gubun, dicBsDup.Key)
                    Next
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Maps two-character group codes to names using kt codes from '0100' to '1500' whose third and
    ''' fourth characters are "00". For example, kt_code '0300' gives key "03". The comparisons are
    ''' string comparisons, and dic.Add throws if two rows produce the same prefix.
    ''' </summary>
    Private Function GetDictHcodes() As Dictionary(Of String, String)
        Dim dic As New Dictionary(Of String, String)
        Dim strSQL As String = "
        SELECT LEFT(kt_code, 2) hcode, kt_myung FROM kt
        WHERE kt_code >= '0100'
        AND kt_code <= '1500' 
        AND MID(kt_code, 3, 2) = '00' "

        Dim dtData As DataTable = My_SELECT(myCon, strSQL, WSREC.DBDir)
        If dtData.Rows.Count > 0 Then
            For Each dtRow As DataRow In dtData.Rows
                ' Appending "" turns DBNull into an empty string before Trim.
                Dim KEY As String = Trim(dtRow.Item("hcode") & "")
                Dim VALUE As String = Trim(dtRow.Item("kt_myung") & "")
                dic.Add(KEY, VALUE)
            Next
        End If
        dtData.Dispose()

        Return dic
    End Function

    ''' <summary>
    ''' Alt+Up and Alt+Down move the current row up or down, which is how users reorder the
    ''' prescription groups.
    ''' </summary>
    Private Sub sprNewBsDup_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles sprNewBsDup.DialogKey
        Dim kUp As Boolean = (e.KeyCode = Keys.Up)

        If e.Alt Then
            If kUp OrElse (e.KeyCode = Keys.Down) Then
                SpreadRow_UPandDown(Me.sprNewBsDup.Sheets(0), kUp)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking one box of a pair clears its "_bu" partner. The partner's handler acts only on
    ''' True, so the two handlers never loop, and both boxes may end up unchecked.
    ''' </summary>
    Private Sub chkGumsa_CheckedChanged(sender As Object, e As EventArgs) Handles chkGumsa.CheckedChanged
        If Me.chkGumsa.Checked Then Me.chkGumsa_bu.Checked = False
    End Sub

    Private Sub chkBangsa_CheckedChanged(sender As Object, e As EventArgs) Handles chkBangsa.CheckedChanged
        If Me.chkBangsa.Checked Then Me.chkBangsa_bu.Checked = False
    End Sub

    Private Sub chkMulri_CheckedChanged(sender As Object, e As EventArgs) Handles chkMulri.CheckedChanged
        If Me.chkMulri.Checked Then Me.chkMulri_bu.Checked = False
    End Sub

    Private Sub chkGumsa_bu_CheckedChanged(sender As Object, e As EventArgs) Handles chkGumsa_bu.CheckedChanged
        If Me.chkGumsa_bu.Checked Then Me.chkGumsa.Checked = False
    End Sub

    Private Sub chkBangsa_bu_CheckedChanged(sender As Object, e As EventArgs) Handles chkBangsa_bu.CheckedChanged
        If Me.chkBangsa_bu.Checked Then Me.chkBangsa.Checked = False
    End Sub

    Private Sub chkMulri_bu_CheckedChanged(sender As Object, e As EventArgs) Handles chkMulri_bu.CheckedChanged
        If Me.chkMulri_bu.Checked Then Me.chkMulri.Checked = False
    End Sub

    ''' <summary>
    ''' Checking "not used" disables and clears every box in dicChkActing. Unchecking it re-enables
    ''' them but does not restore their earlier checks.
    ''' </summary>
    Private Sub chkNotUsed_CheckedChanged(sender As Object, e As EventArgs) Handles chkNotUsed.CheckedChanged
        dicChkActing.Values.ToList.ForEach(
            Sub(x)
                x.Enabled = Not Me.chkNotUsed.Checked
                If Me.chkNotUsed.Checked Then
                    x.Checked = False
                End If
            End Sub)
    End Sub

    ''' <summary>
    ''' Same behavior as chkNotUsed, applied to dicChkActingH.
    ''' </summary>
    Private Sub chkHNotUsed_CheckedChanged(sender As Object, e As EventArgs) Handles chkHNotUsed.CheckedChanged
        dicChkActingH.Values.ToList.ForEach(
            Sub(x)
                x.Enabled = Not Me.chkHNotUsed.Checked
                If Me.chkHNotUsed.Checked Then
                    x.Checked = False
                End If
            End Sub)
    End Sub

    ''' <summary>
    ''' The dietcc option is shown only while fluid intake is included. It is re-checked
    ''' automatically only when both stored flags are set, and it is unchecked when hidden so no
    ''' hidden option stays selected.
    ''' </summary>
    Private Sub chk병동_수분섭취량포함_CheckedChanged(sender As Object, e As EventArgs) Handles chk병동_수분섭취량포함.CheckedChanged
        If chk병동_수분섭취량포함.Checked Then
            chk병동_dietcc.Visible = True
            If BaseListData.병동.IOSheet수분섭취량포함안함 AndAlso BaseListData.병동.Dietcc추가 Then
                chk병동_dietcc.Checked = True
            End If
        Else
            chk병동_dietcc.Checked = False
            chk병동_dietcc.Visible = False
        End If
    End Sub
End Class
