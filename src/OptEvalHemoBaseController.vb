' Connects a hemodialysis-base entry view to the repositories for four kinds of record, chosen by
' the view's Index (doctor, nurse, facilities and equipment, water system). HdbRecordSetting
' copies and validates the view's fields into a record, and both save and delete go through it.
' HdbDisplay writes a record back into the view. IlsuCheck fills a record either from a stored row
' or from the doctor or nurse repository before displaying it. While HdbDisplay and HdbClear write
' to the view they set _isLoading, so the view can tell these writes apart from user edits.
Imports pelnodexModCommon

Public Class OptEvalHemoBaseController
	''' <summary>
	''' True only while HdbDisplay or HdbClear is assigning view properties; it is Friend so the
	''' view can read it.
	''' </summary>
	Friend _isLoading As Boolean
	Private ReadOnly _view As IHemoDialysisBase
	Private ReadOnly _mUsrR As pelnodexVarSetup.clsVarSetup.userRecord

	Public Sub New(view As IHemoDialysisBase, mUsrR As pelnodexVarSetup.clsVarSetup.userRecord)
		_view = view
		_mUsrR = mUsrR
		' Registers this controller with the view so that the view can call back into it.
		_view.SetController(Me)
	End Sub

	Public Sub DoctorComboLoad()
		Dim Saup As String

		Saup = _view.Saup

		' Val returns 0 for empty or non-numeric text, so a missing selection fails this check.
		If Val(Saup) < 1 Then
			modCommon.Msg("사업자를 선택하세요.!!")
			Exit Sub
		End If

		Dim Year As String

		Year = _view.Year
		If Val(Year) < 1 Then
			modCommon.Msg("해당년도를 선택하세요.!!")
			Exit Sub
		End If

		'병원 의사정보
		Select Case _view.Index
			Case 0		'의사
				Call DoctorRepository.DoctorComboSet(_view.CmbIndexbox(), Saup, Year)
			Case 1		'간호사
				Call EmployeeRepository.EmployeeComboSet(_view.CmbIndexbox(), Saup, Year)
		End Select
	End Sub

	Public Sub ListLoad()
		HdbListLoad(_view.Index, _view.Saup, _view.Year)
	End Sub

	Private Sub HdbListLoad(ByVal index As Integer, ByVal Saup As String, ByVal Year As String)
		Dim list As List(Of pelnodexModels.Cs2002.Hemodialysisbase) = HemoDialysisBaseRepository.HdbListLoad(index, Saup, Year)
		_view.DisplayhdbRListLoad(index, list)
	End Sub

	Public Sub HdbDisplay(ByVal ohdbR As HemoDialysisBaseRecord)
		Dim EtcBuf() As String

		_isLoading = True
		With ohdbR

			' The suffixes added here are stripped again by HdbRecordSetting through Left(…, 2)
			' and Left(…, 4), so a two-character code followed by the suffix gives back just the
			' code.
			_view.Saup = .Saup & " 사업자"
			_view.Year = .Year & "년"

			Select Case _view.Index
				Case 0                                  '의사
					' HdbRecordSetting's nurse branch reads the name from the first 20 characters
					' and the code from character 21 on, so this width-20 name plus space plus
					' code layout must stay matched.
					_view.Doctor = fixStringMake(.Name, 20) & " " & .Code
					_view.Day = CInt(.Day)
					_view.WorkDay = .workDay
					_view.OnlyDay = .onlyDay

				Case 1                                  '간호사
					_view.Nurse = fixStringMake(.Name, 20) & " " & .Code
					_view.Day1 = .Day
					_view.WorkDay1 = .workDay
					_view.OnlyDay1 = .onlyDay

				Case 2
					_view.EquipCount = .Day
					_view.BEquipCount = .workDay
					_view.BCount = .onlyDay

					EtcBuf = New String(4) {}

					' Etc1 stores one flag character per position, 1 through 5 here and 1 through
					' 3 for Index 3. Mid returns an empty string past the end of a shorter Etc1.
					_view.ErEquip1 = Mid(.Etc1, 1, 1)
					_view.ErEquip2 = Mid(.Etc1, 2, 1)
					_view.ErEquip3 = Mid(.Etc1, 3, 1)
					_view.ErEquip4 = Mid(.Etc1, 4, 1)
					_view.ErEquip5 = Mid(.Etc1, 5, 1)

				Case 3                                  '환자 급수체계
					_view.Ilsu = .Day
					_view.NightIlsu = .workDay

					_view.Water1 = Mid(.Etc1, 1, 1)
					_view.Water2 = Mid(.Etc1, 2, 1)
					_view.Water3 = Mid(.Etc1, 3, 1)
			End Select
		End With

		_isLoading = False
	End Sub

	''' <summary>
	''' Returns False at the first failed check after showing a message, leaving ohdbR only partly
	''' filled. Callers must not use the record in that case.
	''' </summary>
	Private Function HdbRecordSetting(ByVal ohdbR As HemoDialysisBaseRecord) As Boolean
		ohdbR.Clear()

		ohdbR.Gubun = _view.Index

		ohdbR.Saup = Left(_view.Saup, 2)
		If Val((ohdbR.Saup)) < 1 Then
			modCommon.Msg("사업자를 선택하세요.!!")
			Return False
		End If

		ohdbR.Year = Left(_view.Year, 4)
		If Val((ohdbR.Year)) < 1 Then
			modCommon.Msg("해당년도를 선택하세요.!!")
			Return False
		End If

		Select Case _view.Index
			Case 0					'의사
				ohdbR.Code = _view.DoctorCode
				If Trim(ohdbR.Code) = "" Then
					modCommon.Msg((If(_view.Index = 0, "의사", "간호사")) & "를 선택하세요.!!")
					Return False
				End If

				ohdbR.Name = _view.DoctorName

				' Day and workDay must both be at least 1 for doctors and nurses, while onlyDay is
				' stored unchecked.
				ohdbR.Day = _view.Day

				If ohdbR.Day < 1 Then
					modCommon.Msg("재직일수를 확인하세요.!!")
					Return False
				End If

				ohdbR.workDay = Val(_view.WorkDay)

				If ohdbR.workDay < 1 Then
					modCommon.Msg("근무일수를 확인하세요.!!")
					Return False
				End If

				ohdbR.onlyDay = Val(_view.OnlyDay)

			Case 1					'간호사
				ohdbR.Code = Trim(Mid(_view.Nurse, 21))
				If Trim(ohdbR.Code) = "" Then
					modCommon.Msg((If(_view.Index = 1, "간호사", "의사")) & "를 선택하세요.!!")
					Return False
				End If

				ohdbR.Name = Trim(Left(_view.Nurse, 20))

				ohdbR.Day = Val(_view.Day1)

				If ohdbR.Day < 1 Then
					modCommon.Msg("재직일수를 확인하세요.!!")
					Return False
				End If

				ohdbR.workDay = Val(_view.WorkDay1)

				If ohdbR.workDay < 1 Then
					modCommon.Msg("근무일수를 확인하세요.!!")
					Return False
				End If

				ohdbR.onlyDay = Val(_view.OnlyDay1)

			Case 2				'시설 및 장비
				ohdbR.Day = Val(_view.EquipCount)
				ohdbR.workDay = Val(_view.BEquipCount)
				ohdbR.onlyDay = Val(_view.BCount)

				' Concatenates the five flags in order so HdbDisplay can read them back by
				' position.
				ohdbR.Etc1 = ($"{_view.ErEquip1}{_view.ErEquip2}{_view.ErEquip3}{_view.ErEquip4}{_view.ErEquip5}")

			Case 3				'정수기 사용하수
				ohdbR.Day = Val(_view.Ilsu)
				ohdbR.workDay = Val(_view.NightIlsu)
				ohdbR.Etc1 = ($"{_view.Water1}{_view.Water2}{_view.Water3}")
		End Select

		Return True
	End Function

	''' <summary>
	''' Unlike HdbRecordSetting, Saup and Year are taken from the view without trimming the display
	''' suffix. Val still reads the leading digits, so a value such as "01 …" passes the check as 1.
	''' </summary>
	Public Sub IlsuCheck()
		Dim ohdbR As New HemoDialysisBaseRecord()
		ohdbR.Clear()

		ohdbR.Gubun = _view.Index

		ohdbR.Saup = _view.Saup
		If Val((ohdbR.Saup)) < 1 Then
			modCommon.Msg("사업자를 선택하세요.!!")
			Exit Sub
		End If

		ohdbR.Year = _view.Year
		If Val((ohdbR.Year)) < 1 Then
			modCommon.Msg("해당년도를 선택하세요.!!")
			Exit Sub
		End If

		If _view.Index = 0 Then
			ohdbR.Code = _view.DoctorCode
			ohdbR.Name = _view.DoctorName
		Else
			ohdbR.Code = _view.NurseCode
			ohdbR.Name = _view.NurseName
		End If

		' Builds start and end keys from the year digits plus 0101 and 0630, covering January
		' through June.
		ohdbR.Symd = ohdbR.Year & "0101"
		ohdbR.Eymd = ohdbR.Year & "0630"

		' If a stored row exists it fills ohdbR and is shown. Otherwise the repository check fills
		' it, and nothing is shown when that check fails.
		If ModOptEnalHemoDialysis.hdbReadFromCode(ohdbR.Saup, ohdbR.Year,
   ohdbR.Gubun, ohdbR.Code, ohdbR) Then
			HdbDisplay(ohdbR)
		Else
			If _view.Index = 0 Then
				If Not DoctorRepository.DoctorIlsuCheck(ohdbR) Then
					Exit Sub
				End If
			ElseIf _view.Index = 1 Then
				If Not EmployeeRepository.NurseIlsuCheck(ohdbR) Then
					Exit Sub
				End If
			End If

			HdbDisplay(ohdbR)
		End If
	End Sub


	''' <summary>
	''' Resets only the controls of the active Index, with _isLoading set so the view can ignore
	''' these assignments.
	''' </summary>
	Public Sub HdbClear()
		_isLoading = True
		Select Case _view.Index
			Case 0
				_view.Doctor = ""
				_view.Day = 0
				_view.WorkDay = ""
				_view.OnlyDay = ""
			Case 1
				_view.Nurse = ""
				_view.Day1 = ""
				_view.WorkDay1 = ""
				_view.OnlyDay1 = ""
			Case 2
				_view.EquipCount = ""
				_view.BEquipCount = ""
				_view.BCount = ""
				_view.ErEquip1 = False
				_view.ErEquip2 = False
				_view.ErEquip3 = False
				_view.ErEquip4 = False
				_view.ErEquip5 = False
			Case 3
				_view.Ilsu = ""
				_view.NightIlsu = ""
				_view.Water1 = False
				_view.Water2 = False
				_view.Water3 = False
		End Select
		_isLoading = False
	End Sub

	Public Sub Save()
		' The list is reloaded and the form cleared only after a successful save, so a failed
		' validation keeps the user's input.
		If HdbSave() Then
			'리스트 로드 
			ListLoad()
			'정보 클리어 
			HdbClear()

		End If
	End Sub

	Public Function HdbSave() As Boolean
		Dim ohdbR As New HemoDialysisBaseRecord()
		If HdbRecordSetting(ohdbR) = False Then Return False
		Call ModOptEnalHemoDialysis.hdbTableInsert(ohdbR)
		Return True
	End Function

	''' <summary>
	''' Delete runs the same validation as save, so it needs a full valid form, including Day and
	''' workDay of at least 1 for doctors and nurses.
	''' </summary>
	Public Function HdbDelete() As Boolean
		Dim ohdbR As New HemoDialysisBaseRecord()
		If HdbRecordSetting(ohdbR) = False Then Return False
		Return HemoDialysisBaseRepository.HdbDelete(ohdbR)
	End Function


	Public Sub RelistLoadClear()
		HdbClear()
		ListLoad()
	End Sub

	Public Sub SprList_DblClick(ByVal Row As Integer)
		' Negative rows are ignored, and a row whose record has a blank Year is not displayed.
		If Row >= 0 Then
			Dim ohdbR As HemoDialysisBaseRecord = CType(_view.SpreadToType(Row), HemoDialysisBaseRecord)
			If Trim(ohdbR.Year) <> "" Then
				HdbDisplay(ohdbR)
			End If
		End If
	End Sub

End Class
