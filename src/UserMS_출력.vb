' Backs a print-settings panel: Load_Data sets three checkboxes from stored base-list entries and
' spreads a pipe-delimited sign-off string over cells 1–5 of the first sheet's row 0, while
' Save_Data writes the checkbox states back and rebuilds that string from the same cells.
Imports pelnodexModCommon

Public Class UserMS_출력
    Implements IMasterSetting

    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        TextView1.EventControls(Me)
    End Sub

    ''' <summary>
    ''' Hovering a registered control shows its multi-line text from TextInjecter1 in TextView1.
    ''' </summary>
    Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim sText As String = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = sText
    End Sub

    Sub Load_Data() Implements IMasterSetting.Load_Data


        chk처방전전화번호.Checked = modCommon.BaseListR.출력.처방전전화번호출력
        chk직인출력.Checked = clsBaseList.Exists("진료비세부내역서직인출력", "사용")
        chk원내처방우선조회.Checked = clsBaseList.Exists("약수가출력", "원내처방우선조회")
        Dim Sanction As String
        Sanction = clsBaseList.Seeks("출력", "결재란", "bl_myung")
        ' A blank stored value leaves the grid as it is.
        If Trim(Sanction) <> "" Then
            sanctionSetting(Sanction)
        End If

    End Sub

    Private Sub sanctionSetting(Sanction As String)
        Dim stemp As String()
        stemp = Split(Sanction, "|")
        ' Resizing to five elements keeps the loop in range: "A|B" fills A and B and leaves three
        ' cells empty, and any parts past five are dropped.
        ReDim Preserve stemp(4)

        With sprSanction.Sheets(0)
            For i As Integer = 1 To 5
                .Cells(0, i).Value = stemp(i - 1)
            Next
        End With
    End Sub

    Sub Save_Data() Implements IMasterSetting.Save_Data
        MSLib.SaveCheckBox(chk처방전전화번호, "처방전", "전화번호출력")
        MSLib.SaveCheckBox(chk직인출력, "진료비세부내역서직인출력", "사용")
        MSLib.SaveCheckBox(chk원내처방우선조회, "약수가출력", "원내처방우선조회")
        Dim Sanction As String = sanctionSeek()
        clsBaseList.Replace2("출력", "결재란", Sanction)
    End Sub

    Private Function sanctionSeek() As String
        Dim stemp As String() = Nothing
        ReDim Preserve stemp(4)

        With sprSanction.Sheets(0)
            ' Each cell is trimmed, so all-empty cells still save as "||||".
            For i As Integer = 1 To 5
                stemp(i - 1) = Trim(.Cells(0, i).Value)
            Next
        End With
        Dim Sanction As String
        Sanction = Join(stemp, "|")
        Return Sanction
    End Function

End Class
