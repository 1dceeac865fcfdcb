' Edits the custom print text held in np. On load, the form copies the stored text and font size
' into the editor and derives a category tag from the braced codes in the text. Band buttons
' append their value only when their tag matches the tag already set, so the text never mixes the
' two categories. Save and Delete replace or update np, set hasEdit, and close the form; Exit
' closes it without touching np.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports pelnodexModCommon

Public Class FrmCustomYakBongTuEdit
    ''' <summary>
    ''' The caller must assign np before the form loads, because Load reads it directly. Save and
    ''' Delete may swap in a new instance, so read np back after closing rather than holding the old
    ''' reference.
    ''' </summary>
    Friend np As CustomNamePrintModel

    ''' <summary>
    ''' Keeps TextChanged from clearing the tag while Load fills the text box.
    ''' </summary>
    Private FormLoadChk As Boolean = False
    Private Sub FrmCustomYakBongTuEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        txt.Text = np.text
        ' A zero or negative stored size falls back to 11; for example, 0 becomes 11.
        iiFontSize.Value = If(np.fontSize <= 0, 11, np.fontSize)

        GetTagFromText()
        FormLoadChk = True
    End Sub

    Private Sub ebChart_ButtonClicked(sender As CustomNameBandEditButton) Handles ebChart.ButtonClicked, ebSuName.ButtonClicked, ebSex.ButtonClicked, ebAge.ButtonClicked, ebBirth.ButtonClicked, ebIbYmd.ButtonClicked, ebBsCode.ButtonClicked, ebDocName.ButtonClicked, ebDocMyung.ButtonClicked, ebJuso.ButtonClicked, ebTel.ButtonClicked, ebHpTel.ButtonClicked, ebYY.ButtonClicked, ebMM.ButtonClicked, ebDD.ButtonClicked, ebIlsu.ButtonClicked, ebChongto.ButtonClicked, ebcYY.ButtonClicked, ebcMM.ButtonClicked, ebcDD.ButtonClicked, ebcYaksaTitle.ButtonClicked, ebcYaksaName.ButtonClicked, ebcYaksaSign.ButtonClicked, ebYsCode.ButtonClicked, ebYsMyung.ButtonClicked, ebIlto.ButtonClicked, ebD.ButtonClicked, ebYongbub.ButtonClicked
        '빈공간에 다 텍스트가 등록되어 있지 않고 태그를 체크하여 추가했는데 다른태그타입이 추가된다면 막는다.
        If Trim(txt.Tag & "") = "" Then
            txt.Tag = sender.Tag
        ElseIf txt.Tag <> sender.Tag Then
            Msg("환자정보과 처방정보는 같이 등록할 수 없습니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        txt.Text += sender.TxtValue
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        np.text = RTrim(txt.Text)
        ' Text that is blank after trimming is saved as a fresh empty model, which drops the font
        ' size just as Delete does.
        If np.text?.Trim = "" Then
            np = New CustomNamePrintModel
        Else
            np.fontSize = iiFontSize.Value
        End If
        np.hasEdit = True

        Me.Close()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        np = New CustomNamePrintModel
        np.hasEdit = True

        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub txt_TextChanged(sender As Object, e As EventArgs) Handles txt.TextChanged
        ' Emptying the box clears the tag, so a different category can be started.
        If FormLoadChk AndAlso txt.Text = "" Then
            txt.Tag = ""
        End If
    End Sub

    Private Sub GetTagFromText()
        ' Codes from buttons in neither list, such as ebYY or ebIlsu, leave the tag empty.
        Dim code As String = OneAttrCodeRead()
        If code = ebChart.BtnValue OrElse code = ebSuName.BtnValue OrElse code = ebSex.BtnValue OrElse code = ebAge.BtnValue OrElse code = ebBirth.BtnValue OrElse code = ebIbYmd.BtnValue OrElse code = ebBsCode.BtnValue OrElse code = ebDocName.BtnValue OrElse code = ebDocMyung.BtnValue OrElse code = ebJuso.BtnValue OrElse code = ebTel.BtnValue OrElse code = ebHpTel.BtnValue OrElse code = ebcYY.BtnValue OrElse code = ebcMM.BtnValue OrElse code = ebcDD.BtnValue OrElse code = ebcYaksaTitle.BtnValue OrElse code = ebcYaksaName.BtnValue OrElse code = ebcYaksaSign.BtnValue Then
            txt.Tag = "a"
        ElseIf code = ebYsCode.BtnValue OrElse code = ebYsMyung.BtnValue OrElse code = ebIlto.BtnValue OrElse code = ebD.BtnValue OrElse code = ebYongbub.BtnValue Then
            txt.Tag = "b"
        Else
            txt.Tag = ""
        End If
    End Sub

    Private Function OneAttrCodeRead() As String
        ' VB compares Nothing equal to "", so a null text also returns "".
        If np.text = "" Then Return ""

        Dim data As String = ""
        Dim pattern As String = "\{([^}]*)\}"
        Dim matches As System.Text.RegularExpressions.MatchCollection = System.Text.RegularExpressions.Regex.Matches(np.text, pattern)

        For Each match As System.Text.RegularExpressions.Match In matches
            ' Each match overwrites data, so only the last braced code counts; for example,
            ' "{A}x{B}" returns "B".
            data = match.Groups(1).Value
        Next

        Return data
    End Function
End Class
