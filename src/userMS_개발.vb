' A settings panel that copies stored base-list flags into checkboxes and a date mask on load and
' writes them back on save, through the IMasterSetting members Load_Data and Save_Data. Turning on
' 정신과협진조제료 산정안함 requires a valid date, and turning it off deletes the stored entry.
Imports pelnodexModCommon

Public Class userMS_개발
    Implements IMasterSetting
    Public Sub Load_Data() Implements IMasterSetting.Load_Data
        chkEMR인증.Checked = modCommon.BaseListR.EMR인증.사용
        chkChungTest.Checked = BaseListData.청구.테스트
        chk타사DUR종료.Checked = BaseListData.타사데이터변환.타사DUR종료
        chkInnoDB.Checked = BaseListData.InnoDB사용.InnoDB사용여부
        chk정신과협진조제료산정안함.Checked = BaseListData.정신과협진조제료.산정안함
        ' The stored digits are shown as a date: eight digits yyyymmdd format to yyyy-mm-dd, and
        ' the mask is filled only when the flag is set and that text parses as a date.
        If chk정신과협진조제료산정안함.Checked AndAlso IsDate(Format(Val(BaseListData.정신과협진조제료.산정시점), "0000-00-00")) Then
            msk정신과협진조제료산정시점.Text = Format(Val(BaseListData.정신과협진조제료.산정시점), "0000-00-00")
        End If

    End Sub
    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        MSLib.SaveCheckBox(chkEMR인증, "EMR인증", "사용")
        MSLib.SaveCheckBox(chkChungTest, "청구", "테스트")
        MSLib.SaveCheckBox(chk타사DUR종료, "타사데이터변환", "타사DUR종료")
        MSLib.SaveCheckBox(chkInnoDB, "InnoDB사용", "InnoDB사용여부")

        BaseListData.정신과협진조제료.산정안함 = chk정신과협진조제료산정안함.Checked
        If BaseListData.정신과협진조제료.산정안함 Then
            ' An invalid date exits here, after the four checkboxes above are already saved.
            If Not IsDate(msk정신과협진조제료산정시점.Text) Then
                modCommon.Msg("정신과협진 조제료 산정시점을 입력하세요.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If
            ' Hyphens are stripped so the value is stored as bare digits, the form Load_Data
            ' formats back.
            BaseListData.정신과협진조제료.산정시점 = Replace(msk정신과협진조제료산정시점.Text, "-", "")
        Else
            clsBaseList.Delete("정신과협진조제료", "산정안함")
            msk정신과협진조제료산정시점.ResetText()
        End If

    End Sub

    Private Sub btnBackupIconAdd_Click(sender As Object, e As EventArgs) Handles btnBackupIconAdd.Click
        ' The shortcut is created only when none exists on the desktop, so repeated clicks leave
        ' an existing one untouched.
        If System.IO.File.Exists(System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "eClick백업.lnk")) = False Then
            'Keep in mind that a shortcut name CANNOT contain the following caracters \ , / : * ? " < > |
            modCommon.CreateShortcut(Application.StartupPath, "pelnodexBackUp.exe", "eClick백업.lnk", Environment.SpecialFolder.Desktop, "A1")
        End If
    End Sub

End Class
