' A settings panel, used through IMasterSetting, that shows ancillary-department options from
' BaseListR (plus the portal login from BaseListData) in checkboxes, text boxes and three
' spreadsheet grids. Load_Data fills every control, and Save_Data writes each control back to
' clsBaseList under a section and key pair. The two optometry grids are saved as numbered
' key/value lists against the stored dictionary. The exam API key grid is stored as up to four
' numbered keys per column.
Imports FarPoint.Win.Spread
Imports pelnodexModCommon
Imports pelnodexModComSpread
Imports ConvenientLib
Imports elveNix.MSLib

Public Class userMS_지원실
    Implements IMasterSetting

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        TextView1.EventControls(Me) 'Text용
    End Sub

    Public Sub TextView1_SelectedMouseEnter(control As System.Windows.Forms.Control) Handles TextView1.SelectedMouseEnter 'Text용
        ' Looks up the multi-line text TextInjecter1 holds for the hovered control and shows it in
        ' TextView1.
        Dim tmpTxt As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = tmpTxt
    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        txt지원실_PacsGubun.Text = BaseListR.지원실.PACS구분
        chk주사실.Checked = BaseListR.지원실.대기자.주사실
        chk물리치료실.Checked = BaseListR.지원실.대기자.물리치료실
        chk투석실.Checked = BaseListR.지원실.대기자.투석실
        chk한방물리치료실.Checked = BaseListR.지원실.대기자.한방물리치료실
        chk한방검사실.Checked = BaseListR.지원실.대기자.한방검사실
        chk침구실.Checked = BaseListR.지원실.대기자.침구실
        chk방사선실_처리데이터.Checked = BaseListR.지원실.방사선실_처리데이터만보기
        chkJiwonPrint_포트변환사용안함.Checked = BaseListR.지원실.출력_포트변환사용안함
        chk위탁검사저장리스트완료.Checked = BaseListR.지원실.검사실_위탁검사저장리스트완료
        chk삭제메세지모두전송.Checked = BaseListR.지원실.약국_삭제메세지모두전송
        chk채혈시검체크.Checked = BaseListR.채혈시검체크
        chk검사실_결과치자동저장X.Checked = BaseListR.지원실.검사실_결과치자동저장X
        chk검사실_저장시검자동체크.Checked = BaseListR.지원실.검사실_저장시검자동체크
        chk검사결과사유입력.Checked = BaseListR.지원실.검사실_검사결과사유입력
        chk검사실_결과치방향표시우측표시.Checked = BaseListR.지원실.검사실_결과치방향표시우측표시
        chk검사실_검사완료전송X.Checked = BaseListR.지원실.검사실_검사완료전송X
        chkReceipt.Checked = BaseListR.지원실.검사실_위탁검사자동채혈
        chkNotAnother.Checked = BaseListR.지원실.물리치료완료
        txtMuliTitle.Text = BaseListR.지원실.물리치료실타이틀
        chk물리치료시간표시안함.Checked = BaseListR.지원실.물리치료실_환자리스트시간표시안함
        chk물리치료실접수시간변경.Checked = BaseListR.지원실.물리치료실_접수시간변경사용
        chkSalary.Checked = BaseListR.지원실.물리치료실_선별급여사용

        ' Each grid is cleared before it is refilled, so rows from an earlier load do not remain
        ' beside the fresh ones.
        SpreadClear(Me.sprOpKind.Sheets(0))
        ListLoad_Spread_FromDic(Me.sprOpKind.Sheets(0), BaseListR.검안실.항목)
        SpreadClear(spr검사종류.Sheets(0))
        ListLoad_Spread_FromDic(spr검사종류.Sheets(0), BaseListR.검안실.검사종류(False))

        chk주요과목저장.Checked = BaseListR.검안실.주요과목저장
        chk안과검사환자연동.Checked = BaseListR.검안실.안과검사환자연동
        chk검안실변경알림메세지X.Checked = BaseListR.검안실.변경알림메세지X
        chkAVIS.Checked = BaseListR.검안실.AVIS안구이미지
        chk검안실워크리스트전송사용.Checked = BaseListR.검안실.검안실워크리스트전송사용

        chk방사선실_촬영완료전송X.Checked = BaseListR.지원실.방사선실_촬영완료전송X
        chk수술실진료예약X.Checked = BaseListR.수술실.진료예약X
        chk검진사용.Checked = BaseListR.검진실.검진사용
        chk자격확인사용.Checked = BaseListR.검진실.자격확인사용
        ' Fills rows 0 to 3 of columns 1 to 3 in the key grid; the grid is not cleared first.
        Exam_ApiKeyLoad(sprExamKey.Sheets(0))
        chk투석오더사용여부.Checked = BaseListR.투석실.투석오더사용여부
        txtPoterID.Text = BaseListData.검진실.포털아이디
        txtPoterPwd.Text = BaseListData.검진실.포털비밀번호
        txtId_Forum.Text = BaseListR.검안실.forumViewer.id
        txtPwd_Forum.Text = BaseListR.검안실.forumViewer.pwd

    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        SaveCheckBox(chk채혈시검체크, "검사실", "채혈시검체크")
        SaveCheckBox(chk주사실, "지원실", "대기자_주사실")
        SaveCheckBox(chk물리치료실, "지원실", "대기자_물리치료실")
        SaveCheckBox(chk투석실, "지원실", "대기자_투석실")
        SaveCheckBox(chk한방물리치료실, "지원실", "대기자_한방물리치료실")
        SaveCheckBox(chk한방검사실, "지원실", "대기자_한방검사실")
        SaveCheckBox(chk침구실, "지원실", "대기자_침구실")
        SaveCheckBox(chk방사선실_처리데이터, "지원실", "방사선실_처리데이터만보기")
        SaveCheckBox(chkJiwonPrint_포트변환사용안함, "지원실", "출력_포트변환사용안함")
        SaveCheckBox(chk삭제메세지모두전송, "지원실", "약국_삭제메세지모두전송")
        SaveCheckBox(chk위탁검사저장리스트완료, "지원실", "검사실_위탁검사저장리스트완료")
        ' A blank or whitespace-only PACS value deletes the entry rather than storing an empty
        ' string.
        Dim tmpTxt As String = Trim(txt지원실_PacsGubun.Text)
        If tmpTxt <> "" Then
            clsBaseList.Replace("지원실", "PACS구분", tmpTxt)
        Else
            clsBaseList.Delete("지원실", "PACS구분")
        End If
        SaveCheckBox(chk검사실_결과치자동저장X, "지원실", "검사실_결과치자동저장X")
        SaveCheckBox(chk검사실_저장시검자동체크, "지원실", "검사실_저장시검자동체크")
        SaveCheckBox(chk검사결과사유입력, "지원실", "검사실_검사결과사유입력")
        SaveCheckBox(chk검사실_결과치방향표시우측표시, "지원실", "검사실_결과치방향표시우측표시")
        SaveCheckBox(chk검사실_검사완료전송X, "지원실", "검사실_검사완료전송X")
        SaveCheckBox(chkReceipt, "지원실", "검사실_위탁검사자동채혈")
        SaveCheckBox(chk방사선실_촬영완료전송X, "지원실", "방사선실_촬영완료전송X")
        SaveCheckBox(chk물리치료시간표시안함, "지원실", "물리치료실_환자리스트시간표시안함")
        SaveCheckBox(chk물리치료실접수시간변경, "지원실", "물리치료실_접수시간변경사용")
        SaveCheckBox(chkSalary, "지원실", "물리치료실_선별급여사용")
        ' The stored text is a description; only the entry's presence or absence carries the
        ' setting.
        If chkNotAnother.Checked Then
            clsBaseList.Replace("JW", "m_1", "완료된 물리치료내역을 다른 사용자가 풀지 못하도록 설정(관리자 계정 제외))")
        Else
            clsBaseList.Delete("JW", "m_1")
        End If
        ' Unlike the PACS value, the title is stored even when it is empty after trimming.
        Dim gmenTitle As String = Trim(txtMuliTitle.Text)
        clsBaseList.Replace("JW", "m_타이틀", gmenTitle)
        Optometry_HangmokSave(sprOpKind.Sheets(0), "검안실_항목")
        Optometry_HangmokSave(spr검사종류.Sheets(0), "검안실_검사종류")
        SaveCheckBox(chk주요과목저장, "검안실", "주요과목저장")
        SaveCheckBox(chk안과검사환자연동, "검안실", "안과검사환자연동")
        SaveCheckBox(chk검안실변경알림메세지X, "검안실", "변경알림메세지X")
        SaveCheckBox(chkAVIS, "검안실", "AVIS안구이미지")
        SaveCheckBox(chk검안실워크리스트전송사용, "검안실", "검안실워크리스트전송사용")
        SaveCheckBox(chk수술실진료예약X, "수술실", "진료예약X")
        SaveCheckBox(chk검진사용, "검진실", "검진사용")
        SaveCheckBox(chk자격확인사용, "검진실", "자격확인사용")
        ' Column 1 holds the exam keys, column 2 the questionnaire keys and column 3 the examinee
        ' keys, matching the columns Exam_ApiKeyLoad fills.
        Exam_ApiKeySave(sprExamKey.Sheets(0), "검진API인증키", 1)
        Exam_ApiKeySave(sprExamKey.Sheets(0), "문진API인증키", 2)
        Exam_ApiKeySave(sprExamKey.Sheets(0), "수검API인증키", 3)
        SaveCheckBox(chk투석오더사용여부, "투석실", "투석오더사용여부")
        clsBaseList.Replace2("검진실", "포털아이디", txtPoterID.Text)
        ' The password goes in the ninth argument, while the ID above goes in the third.
        clsBaseList.Replace2("검진실", "포털비밀번호", "", "", "", "", "", "", txtPoterPwd.Text)
        ' The ?. guards keep a Nothing Text from failing on Trim.
        clsBaseList.Replace("검안실", "ForumViewer", "", txtId_Forum.Text?.Trim, txtPwd_Forum.Text?.Trim, Nothing, Nothing, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Writes only new or changed (numeric key, text) pairs, then deletes stored keys above the
    ''' highest key in the grid. For example, with stored keys 1 to 5 and grid keys 1 to 3, keys 4
    ''' and 5 are deleted. A stored key below that maximum but absent from the grid is kept.
    ''' </summary>
    Private Sub Optometry_HangmokSave(sv As SheetView, gubun As String)
        Dim lst = CellToList(sv)
        Dim bas = If(gubun = "검안실_검사종류", BaseListR.검안실.검사종류(True), BaseListR.검안실.항목)
        Dim val As String = Nothing

        For Each iv In lst
            ' Reset so a failed lookup never compares against the previous row's value.
            val = Nothing
            If bas.TryGetValue(iv.Item1, val) Then
                If iv.Item2 = val Then
                Else
                    clsBaseList.Replace(gubun, iv.Item1, iv.Item2)
                End If
            Else
                clsBaseList.Replace(gubun, iv.Item1, iv.Item2)
            End If
        Next

        ' An empty grid gives -1, so every stored key (assuming keys are non-negative) is deleted.
        Dim max As Integer = If(lst.Count = 0, -1, lst.Max(Function(x) x.Item1))

        For Each key In bas.Keys.Where(Function(x) x > max)
            clsBaseList.Delete(gubun, key)
        Next

    End Sub

    ''' <summary>
    ''' Clears slots 1 to 4 first, so a shorter list leaves no stale keys. It then stores list entry
    ''' i as slot i+1. Because + binds tighter than &amp;, i = 0 gives the key "검진API인증키1" for the
    ''' exam column.
    ''' </summary>
    Private Sub Exam_ApiKeySave(sv As SheetView, gubun As String, col As Integer)
        For i = 1 To 4
            clsBaseList.Delete(gubun & i)
        Next

        Dim Lst As List(Of String) = CellStringToList2(sv, col)

        For i = 0 To Lst.Count - 1
            clsBaseList.Replace("검진실", gubun & i + 1, Lst(i))
        Next
    End Sub

    Private Sub Exam_ApiKeyLoad(sv As SheetView)
        ' For key slot inx from 1 to 4, copies the stored bl_myung field into row inx-1 of the
        ' given column. A missing key leaves the cell unchanged.
        Dim AddRow = Sub(code As String, inx As Integer, col As Integer)
                         If clsBaseList.Exists("검진실", code) Then
                             Select Case inx
                                 Case 1
                                     sv.Cells(0, col).Value = clsBaseList.Seeks("검진실", code, "bl_myung")
                                 Case 2
                                     sv.Cells(1, col).Value = clsBaseList.Seeks("검진실", code, "bl_myung")
                                 Case 3
                                     sv.Cells(2, col).Value = clsBaseList.Seeks("검진실", code, "bl_myung")
                                 Case 4
                                     sv.Cells(3, col).Value = clsBaseList.Seeks("검진실", code, "bl_myung")
                             End Select
                         End If
                     End Sub

        ' Slot i fills grid row i-1 for each of the three key kinds, mirroring the numbering
        ' Exam_ApiKeySave writes.
        For i = 1 To 4
            AddRow("검진API인증키" & i, i, 1)
            AddRow("문진API인증키" & i, i, 2)
            AddRow("수검API인증키" & i, i, 3)
        Next
    End Sub

End Class
