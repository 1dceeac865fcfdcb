' Drives the hemodialysis patient evaluation screen: it checks the business and year selections
' held by the view, loads either the target tab or the saved list, and builds or reads the record
' being edited. A double-click on a list row fills the shared _nhdlR field, and HdlSave and
' HdlDelete then act on it, so a row must be opened before either is used. Patient lists are built
' month by month from per-month tables, and a month whose table is absent is skipped. The *_Check
' methods reduce a record's monthly arrays to "1"/"0" flags.
Imports pelnodexModCommon.modCommon
Imports pelnodexModels
Imports pelnodexModCommon

Public Class OptEvalHemoPatientController
   Private ReadOnly _view As IfrmOptEvalHemoPatient
   Private ReadOnly _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord
   ''' <summary>
   ''' Record currently open for editing; only SprList_DblClick sets it, so it stays Nothing until a
   ''' row has been opened.
   ''' </summary>
   Private _nhdlR As HemoDialysisListRecord

   Public Sub New(ByVal view As IfrmOptEvalHemoPatient, ByVal mUsrR As pelnodexVarSetup.clsVarSetup.userRecord)
      _view = view
      _mUsrR = mUsrR
      _view.SetController(Me)
   End Sub
   Public Sub ListLoad()
      ' Val gives 0 for blank or non-numeric text, so an unset selection fails here and nothing is
      ' loaded.
      If Val(_view.Saup) < 1 Then
         Msg("사업자를 선택하세요.!!")
         Return
      End If
      If Val(_view.Year) < 1 Then
         Msg("해당년도를 선택하세요.!!")
         Return
      End If
      ChengeTabIndexLoad()
   End Sub
   Private Sub ChengeTabIndexLoad()
      ' Index "0" is the target tab, which the view loads itself; any other index loads the saved
      ' list through the repository.
      If _view.Index = "0" Then
         _view.HemoTargetLoad(_view.Saup, _view.Year, _view.Weibgu)
         Return
      End If
      HemoListLoad(_view.Saup, _view.Year, _view.Weibgu)
   End Sub
   Public Sub HemoListLoad(ByVal saup As String, ByVal year As String, ByVal weibgu As String)
      Dim tcLists = HemodialysislistRepository.HemoListLoad(saup, year, weibgu)
      _view.HemoListLoad(tcLists)
   End Sub
   Public Function HdlDelete() As Boolean
      Return OptEvalucationRepository.HdlDelete(_nhdlR)
   End Function
   Public Function HdlSave() As Boolean
      ' The view copies its edited fields into _nhdlR and can veto the save by returning False, in
      ' which case nothing is written.
      If Not _view.HdlRecordSetting(_nhdlR) Then
         Return False
      End If

      ModOptEnalHemoDialysis.hdlTableInsert(_nhdlR)
      Return True
   End Function

   Public Sub SprLabMonthCellDoubleClick(ByVal e As FarPoint.Win.Spread.CellClickEventArgs)
      ' Only the first column reacts; rows 0 to 3 map to the four screening labs and other rows
      ' are ignored.
      If e.Column = 0 Then
         Select Case e.Row
            Case 0
               LabResultShow("HBSAG")
            Case 1
               LabResultShow("HBSAB")
            Case 2
               LabResultShow("HCVAB")
            Case 3
               LabResultShow("EKG")
            Case Else
               Exit Sub
         End Select
      End If
   End Sub
   Public Sub SprList_DblClick(ByVal sv As FarPoint.Win.Spread.SheetView, ByVal Row As Integer)
      If Row < 0 Then Return

      Dim Year = _view.Year
      If Val(Year) < 1 Then
         Msg("해당년도을 선택하세요.!!")
         Return
      End If

      Dim tcR As targerChartRecord = _view.spreadRowRead(sv, Row)
      ' A positive hdlAuto means a saved record exists and is read back; otherwise a new record is
      ' built from the chart row for the selected year.
      If tcR.hdlAuto > 0 Then
         _nhdlR = ModOptEnalHemoDialysis.hdlReadFromAuto(tcR.hdlAuto)
      Else
         _nhdlR = HdlRecordSettingChart(tcR, Year)
      End If

      _view.hdlDisplay(_nhdlR)
      _view.CmbSkcodecomboset()
   End Sub
   Public Sub JinchalComboLoad(ByVal Jinchal As DevExpress.XtraEditors.ComboBoxEdit)
      Dim Saup = _view.Saup
      If Val(Saup) < 1 Then
         Msg("사업자를 선택하세요.!!")
         Return
      End If
      Dim Year = _view.Year
      If Val(Year) < 1 Then
         Msg("해당년도를 선택하세요.!!")
         Return
      End If

      ' The doctor combo covers 0101 to 0601 of the chosen year.
      Dim Symd As String = Year + "0101"
      Dim Eymd As String = Year + "0601"

      ModOptEvaluation.jinchalComboSet(Jinchal, Saup, Symd, Eymd, "20")
   End Sub

   Private Function SkCodesSeek(ByVal ohdlR As HemoDialysisListRecord)
      Dim Fymd = getDate(ohdlR.Symd)
      Dim Lymd = getDate(ohdlR.Eymd)

      Dim jinResult As Boolean = False
      ' Both arrays are reset to one element before the monthly scans, so codes from an earlier
      ' lookup do not carry over.
      ReDim ohdlR.skCodes(0)
      ReDim ohdlR.skNames(0)
      ' Runs one lookup per month from Symd to Eymd; the result is True if any month's lookup
      ' succeeds.
      For Each dt In DateUtils.LoopMonthRange(Fymd, Lymd)
         Dim Ym = dt.ToString("yyyyMM")
         Dim Resul = JinryoSkSeek(ohdlR, Ym)
         If CBool(Resul) Then
            jinResult = True
         End If
      Next

      Return jinResult
   End Function

   Private Function JinryoSkSeek(ByVal ohdlR As HemoDialysisListRecord, ByVal Ym As String)
      ' Each month has its own table named js plus yyyyMM; a month without that table returns
      ' False without querying.
      Dim jsTbl As String = "js" & Ym
      Dim jsDB As String = GetJinDBNameBySaup(ohdlR.Saup)

      If Not TableExists(jsDB, jsTbl) Then
         Return False
      End If

      Return JsRepository.JinryoSkData(ohdlR, jsTbl, jsDB)
   End Function

   Public Sub JinryoDataCheck(ByVal tcList As List(Of targerChartRecord), ByVal Saup As String, ByVal Ym As String, ByVal Fymd As String, ByVal Lymd As String, ByVal Weibgu As String)
      Dim jrTbl As String = "jr" & Ym
      Dim jyTbl As String = "jy" & Ym
      Dim jinDB As String = GetJinDBNameBySaup(Saup)

      ' A month is used only when both its jr and jy tables exist; otherwise the list is left
      ' unchanged for that month.
      If (Not TableExists(jinDB, jrTbl)) OrElse (Not TableExists(jinDB, jyTbl)) Then
         Return
      End If

      JyJrRepository.AddJoinedData(tcList, Saup, Fymd, Lymd, Weibgu, jrTbl, jyTbl, jinDB)

      ' Runs over the whole list, so entries added in earlier months are looked up again each time
      ' a later month is processed.
      JinryoDataTclist(tcList, Fymd, Lymd)
   End Sub
   Private Sub JinryoDataTclist(ByVal tcList As List(Of targerChartRecord), ByVal Fymd As String, ByVal Lymd As String)
      For Each tcR In tcList
         ' The year passed is the first four characters of Fymd; the hdlAuto found here decides
         ' the branch taken in SprList_DblClick.
         tcR.hdlAuto = ModOptEnalHemoDialysis.hdlAutoSeek(tcR.Saup, tcR.Weibgu, tcR.Chart, Left(Fymd, 4))
         tcR.docName = ModOptEvaluation.doctorNameSeek(tcR.Jinchal, Fymd, Lymd, tcR.docMeonheo)
      Next
   End Sub

   Public Sub TcRecordSetting(ByVal tcList As List(Of targerChartRecord),
                              ByVal Saup As String, ByVal Weibgu As String, ByVal Symd As String, ByVal Eymd As String)
      Dim Fymd = getDate(Symd)
      Dim Lymd = getDate(Eymd)

      For Each dt In DateUtils.LoopMonthRange(Fymd, Lymd)
         Dim Ym As String = dt.ToString("yyyyMM")
         JinryoDataCheck(tcList, Saup, Ym, Symd, Eymd, Weibgu)
      Next

      ' Ordinal comparison sorts chart numbers as text, so "100" comes before "20".
      tcList.Sort(Function(x, y) String.CompareOrdinal(x.Chart, y.Chart))
   End Sub
   Public Function HdlRecordSettingChart(ByVal otcR As targerChartRecord, ByVal Year As String) As HemoDialysisListRecord
      Dim ohdlR As New HemoDialysisListRecord

      ohdlR.Year = Year
      ohdlR.Saup = otcR.Saup
      ohdlR.Weibgu = otcR.Weibgu
      ohdlR.Chart = otcR.Chart
      ohdlR.Suname = otcR.Suname
      ohdlR.Sex = otcR.Sex
      ohdlR.birthDay = otcR.birthDay
      ohdlR.Ibymd = otcR.Ibymd
      ' New records cover 0101 to 0630 of the year, and this range sets the months that
      ' SkCodesSeek scans.
      ohdlR.Symd = Year & "0101"
      ohdlR.Eymd = Year & "0630"
      ohdlR.Jinchal = otcR.Jinchal
      ohdlR.docName = ModOptEvaluation.doctorNameSeek(ohdlR.Jinchal, ohdlR.Symd, ohdlR.Eymd, ohdlR.docMeonheo)

      SkCodesSeek(ohdlR)

      Return ohdlR
   End Function

   Public Sub LabResultShow(ByVal labName As String)
      Dim Saup = _view.Saup
      If Val(Saup) < 1 Then
         Msg("사업자를 선택하세요.!!")
         Return
      End If
      Dim Year = _view.Year
      If Val(Year) < 1 Then
         Msg("해당년도를 선택하세요.!!")
         Return
      End If

      Dim Chart = _view.Chart
      If Val(Chart) < 1 Then
         Msg("환자를 선택하세요.!!")
         Return
      End If
      Dim Weibgu = _view.Weibgu

      Dim frm As New frmOptEvalHemoResult
      Dim cont As New OptEvalHemoResultController(frm, _mUsrR)
      ' If FormActing reports the result form as open, that instance is closed before the new
      ' dialog is shown.
      If FormActing("frmOptEvalHemoResult") Then
         Application.OpenForms("frmOptEvalHemoResult")?.Close()
      End If

      frm.ReturnValue = ""
      frm.Saup = Saup
      frm.Year = Year
      frm.Chart = Chart
      frm.Weibgu = Weibgu
      frm.LabName = labName
      ' The dialog opens only when FirstSetting returns True; LrList is read afterwards in either
      ' case.
      If frm.FirstSetting Then
         frm.ShowDialog()
      End If

      Dim lrList = frm.LrList
      ' Results go back to the view only when there is more than one entry; a missing list or a
      ' single entry leaves the view unchanged.
      If lrList?.Count > 1 Then
         _view.LabResultSetting(labName, lrList)
      End If
   End Sub

   Public Sub ChangeSelectCombobox()

      ' The view is cleared and its controls and spreads reset for the new selection before
      ' ListLoad validates and reloads.
      _view.Clear()
      _view.ChangeControl검사월()

      ChangeControlsYear()
      ChangeSpreadControls()

      ListLoad()
   End Sub
   Private Sub ChangeControlsYear()
      _view.ChangeControlGroup()
   End Sub
   Private Sub ChangeSpreadControls()
      _view.ChangeYearForSpreads()
   End Sub
   Public Function SpreadRowSeek(ByVal Ymd As String) As Integer
      ' Characters five and six of a yyyyMMdd value are the month, so month 03 gives row 3.
      Return Val(Mid(Ymd, 5, 2))
   End Function

   Public Function Ap_Satisfy_Check(ByVal ohdlR As HemoDialysisListRecord) As String
      ' Both sums cover every element but are divided only by the count of "1" marks; two marks
      ' with ap_Value1 summing to 2.6 give 1.3, which meets the 1.2 threshold.
      Dim rtVal As String = "0"
      Dim ap_Count = ohdlR.Appropriate.Where(Function(x) x = "1").Count
      Dim ap_val1 = ohdlR.ap_Value1.Sum
      Dim ap_val2 = ohdlR.ap_Value2.Sum
      If ap_Count > 0 Then
         Dim ap As Double = ap_val1 / ap_Count
         Dim ap1 As Double = ap_val2 / ap_Count
         If ap >= 1.2 Or ap1 >= 65 Then
            rtVal = "1"
         End If
      End If

      Return rtVal
   End Function
   Public Function Cap_Satisfy_Check(ByVal ohdlR As HemoDialysisListRecord) As String
      Dim rtVal As String = "0"
      Dim cap = ohdlR.CaP.Where(Function(x) x = "1").Count
      ' Only months marked "1" add ca_Value times p_Value; two such months at 9 and 5 give 45
      ' each, an average of 45, which is under 55 and returns "1".
      Dim value = ohdlR.CaP.Select(Function(x, index) If(x = "1", ohdlR.ca_Value(index) * ohdlR.p_Value(index), 0)).Sum
      If (cap > 0) AndAlso ((value / cap) < 55) Then
         rtVal = "1"
      End If
      Return rtVal
   End Function

   Public Function Hb_Satisfy_Check(ByVal ohdlR As HemoDialysisListRecord) As String
      Dim cnt As Integer = ohdlR.Hb.Where(Function(x) x = "1").Count
      Dim value As Double = ohdlR.hb_Value.Sum
      Dim rtVal As String = "0"
      ' The sum takes every hb_Value entry while the divisor counts only "1" marks; with no marks
      ' the result stays "0".
      If (cnt > 0) AndAlso ((value / cnt) < 10) Then rtVal = "1"
      Return rtVal
   End Function
   Public Function Hdrug_Satisfy_Check(ByVal ohdlR As HemoDialysisListRecord) As String
      Dim cnt As Integer = ohdlR.HDrug.Where(Function(x) x = "1").Count
      If cnt > 0 Then Return "1"
      Return "0"
   End Function

   Public Function Lab_Implement_Check(ByVal ohdlR As HemoDialysisListRecord) As String
      Dim cnt As Integer = ohdlR.CaP.Where(Function(x) (x = "1") OrElse (x = "2")).Count
      If cnt > 0 Then Return "1"
      Return "0"
   End Function
   Public Function CheckArrayToString(ByVal chkName As String, Optional ByVal startIndex As Integer = 0) As String
      Dim rtString As String
      Select Case Trim(chkName)
         Case "chkDisType"
            Dim chkEditlist = _view.chkDisType
            ' The first element of the view's list is dropped; each remaining box becomes one "1"
            ' or "0" character, in order.
            chkEditlist.RemoveAt(0)
            Dim result = chkEditlist.Select(Function(x) If(x.Checked, "1", "0"))
            rtString = String.Join("", result)
         Case Else
            rtString = ""
      End Select

      Return rtString
   End Function

   Public Sub CapMonthLabCheck(ByVal ohdlR As HemoDialysisListRecord)
      Dim ca_Finish As Integer = 1
      Dim p_Finish As Integer = 1
      ohdlR.CaP.Where(Function(x) x = "2").Count()
      Dim Jinchedt As DateTime = DateTime.Now
      Dim jinchmth = Integer.Parse(Jinchedt.ToString("MM"))
      ' A past year is complete: all six months are required.
      If Val(ohdlR.Year) < Jinchedt.Year Then jinchmth = 12
      ' Slots 1 to 6 are checked, and slot i+1 is required only while i is below jinchmth; in
      ' March of the current year that means slots 1 to 3.
      For i = 0 To 5
         Select Case Trim(ohdlR.CaP(i + 1))
            ' A "1" mark leaves both flags unchanged; a "2" mark still needs each value to be at
            ' least 1; any other mark clears both flags for a required month.
            Case "1"
            Case "2"
               If i < jinchmth Then
                  If ohdlR.ca_Value(i + 1) < 1 Then ca_Finish = 0
                  If ohdlR.p_Value(i + 1) < 1 Then p_Finish = 0
               End If
            Case Else
               If i < jinchmth Then
                  ca_Finish = 0
                  p_Finish = 0
               End If
         End Select
      Next
      ' Both flags start at 1 and can only be cleared, so each stays 1 unless some required month
      ' failed.
      ohdlR.ca_Finish = ca_Finish
      ohdlR.p_Finish = p_Finish
   End Sub
End Class
