''' <summary>
''' Edits the CustomNamePrintModel in the Friend field np, which must be set before the form loads,
''' because Load reads it straight away. Load copies the model into the controls and each field
''' button appends its token to the text. Save or Delete then write back to np, possibly replacing
''' it with a new model, and set hasEdit; Exit closes without touching np.
''' </summary>
Public Class FrmCustomNameBandEdit

    Friend np As pelnodexModCommon.CustomNamePrintModel

    Private Sub FrmEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt.Text = np.text
        ' A size of zero or less falls back to 11.
        iiFontSize.Value = If(np.fontSize <= 0, 11, np.fontSize)
        ' If this changes Checked, CheckedChanged fires and replaces the loaded text.
        chkBarCode.Checked = np.barCode
    End Sub

    Private Sub ebSuName_ButtonClicked(sender As CustomNameBandEditButton) Handles ebSuName.ButtonClicked, ebChart.ButtonClicked, ebSex.ButtonClicked,
                                                                                   ebAge.ButtonClicked, ebBirth.ButtonClicked, ebIbYmd.ButtonClicked,
                                                                                   ebBsCode.ButtonClicked, ebDocName.ButtonClicked, ebDocMyung.ButtonClicked,
                                                                                   ebSusulMyung.ButtonClicked
        txt.Text += sender.TxtValue
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        np.text = RTrim(txt.Text)
        ' Text that is blank or all spaces resets the model, which discards the font size and
        ' barcode settings.
        If np.text?.Trim = "" Then
            np = New pelnodexModCommon.CustomNamePrintModel
        Else
            np.fontSize = iiFontSize.Value
            np.barCode = chkBarCode.Checked
        End If

        ' Only Save and Delete set this flag, so a caller can tell them apart from Exit.
        np.hasEdit = True

        Me.Close()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        np = New pelnodexModCommon.CustomNamePrintModel
        np.hasEdit = True

        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub chkBarCode_CheckedChanged(sender As Object, e As EventArgs) Handles chkBarCode.CheckedChanged
        txt.ReadOnly = chkBarCode.Checked
        ' Unchecking clears the text instead of restoring what was there before.
        txt.Text = If(chkBarCode.Checked, "{바코드}", "")

        gpnlAuto.Enabled = Not chkBarCode.Checked
    End Sub

End Class
