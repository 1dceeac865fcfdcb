' A settings panel for the reception and billing desk that copies stored options into its controls
' and writes them back. Load_Data fills the checkboxes, text boxes, combo lists and reception-type
' grid from BaseListR, BaseListData and clsBaseList, and Save_Data writes the same options back
' through clsBaseList, MSLib and BaseListData. The certificate image is the exception: its buttons
' update SettingsBytes at once rather than waiting for Save_Data.
Imports ConvenientLib.Common.Extensions
Imports pelnodexModCommon.modCommon
Imports pelnodexModCommon
Imports System.ComponentModel
Imports pelnodexModels
Public Class userMS_원무과
    Implements IMasterSetting

    ''' <summary>
    ''' One certificate-code list feeds both combos; AddRange appends, so this runs only from the
    ''' constructor.
    ''' </summary>
    Private Sub AddComboBoxToCertCode()

        ' 공통부분인 리스트<문자열>을 생성하여 콤보박스에 추가
        Dim items As List(Of String) = MSLib.GetCertCodes
        cmbCertCode.Properties.Items.AddRange(items)
        txtHiraCertCode.Properties.Items.AddRange(items)
    End Sub
    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' The designer also builds this control, so event wiring, list filling and image loading
        ' happen only at run time.
        If LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Exit Sub

        TextView1.EventControls(Me)

        AddComboBoxToCertCode()
        ' With no stored image, ?. skips ToBitmap and the picture box stays empty.
        picHiraCertImage.Image = SettingsBytes.Hira공인인증이미지?.ToBitmap()

    End Sub
    ''' <summary>
    ''' 마우스가 지나가면 multiText를 출력해줌
    ''' </summary>
    ''' <param name="control">The control.</param>
    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        Dim strText = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = strText
    End Sub
    Public Sub Load_Data() Implements IMasterSetting.Load_Data

        ' A value other than "1" or "2" leaves both options as designed, and Save_Data then writes
        ' "2" for it.
        If BaseListR.접수실.예약구분 = "1" Then
            chkYkT1.Checked = True
        ElseIf BaseListR.접수실.예약구분 = "2" Then
            chkYkT2.Checked = True
        End If

        chk수납대장마감구분.Checked = clsBaseList.Exists("수납대장마감구분", "사용")

        chk통장수납분리표시.Checked = clsBaseList.Exists("수납대장", "통장수납분리표시")

        chkCardBase.Checked = clsBaseList.Exists("기본카드수납", "사용")

        chkPIC.Checked = BaseListR.개인정보동의.서면수취

        chk일계표.Checked = clsBaseList.Exists("통계", "일계표")

        txtHiraCertCode.Text = clsBaseList.Seeks("공인인증", "hiracertcode", "bl_myung")
        txtHiraCertPwd.Text = clsBaseList.GetEncData("공인인증", "hiracertpwd")

        txtBohunID.Text = BaseListR.접수실.보훈아이디
        txtBohunPW.Text = BaseListR.접수실.보훈패스워드
        ' Clearing first lets Load_Data run repeatedly without duplicate entries, and the leading
        ' blank stands for no choice.
        With cmbYeyakPnum.Items
            .Clear()
            .Add("")
            .Add("12")
            .Add("6")
            .Add("4")
            .Add("3")
            .Add("2")
            .Add("1")
        End With
        cmbYeyakPnum.SelectedItem = BaseListR.접수실.예약인원

        With cmbYeyakTerm.Items
            .Clear()
            .Add("")
            .Add("10")
            .Add("20")
            .Add("30")
            .Add("60")
        End With
        cmbYeyakTerm.SelectedItem = BaseListR.접수실.예약현황시간간격

        ' Cleared first so rows from an earlier load do not remain under the loaded list.
        MSLib.SpreadClear(sprJGubun.Sheets(0))
        chk접수구분사용.Checked = BaseListR.접수실.접수구분.사용
        MSLib.ListLoad_Spread_FromList(sprJGubun.Sheets(0), BaseListR.접수실.접수구분.list)

        cmbCertCode.Text = BaseListR.접수실.certCode
        txtCertPwd.Text = BaseListR.접수실.certPwd

        chkQRCode.Checked = BaseListData.접수실.QR사용여부
        ' The selected-room option is only read when QR is on.
        If chkQRCode.Checked Then
            chkQR선택진료실.Checked = BaseListData.접수실.QR선택진료실
        End If

    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data
        ' Any state other than chkYkT1 checked is stored as "2".
        If chkYkT1.Checked Then clsBaseList.Replace("접수실", "예약구분", "1") Else clsBaseList.Replace("접수실", "예약구분", "2")

        MSLib.SaveCheckBox(chk수납대장마감구분, "수납대장마감구분", "사용")

        MSLib.SaveCheckBox(chk통장수납분리표시, "수납대장", "통장수납분리표시")

        MSLib.SaveCheckBox(chkCardBase, "기본카드수납", "사용")
        MSLib.SaveCheckBox(chkPIC, "개인정보동의", "사용")

        MSLib.SaveCheckBox(chk일계표, "통계", "일계표")

        clsBaseList.Replace("공인인증", "hiracertcode", txtHiraCertCode.Text.Trim)
        ' Saved through Replace2 with empty middle fields, while Load_Data reads it back with
        ' GetEncData; the same pairing is used for certPwd.
        clsBaseList.Replace2("공인인증", "hiracertpwd", "", "", "", "", "", "", txtHiraCertPwd.Text)

        clsBaseList.Replace("접수실", "예약인원", CStr(cmbYeyakPnum.SelectedItem))
        clsBaseList.Replace("접수실", "예약현황시간간격", CStr(cmbYeyakTerm.SelectedItem))
        clsBaseList.Replace("접수실", "보훈아이디", txtBohunID.Text)
        clsBaseList.Replace("접수실", "보훈패스워드", txtBohunPW.Text)
        clsBaseList.Replace("접수실", "접수구분사용", If(chk접수구분사용.Checked, "1", ""))
        clsBaseList.Replace("접수실", "certCode", cmbCertCode.Text.Trim)
        clsBaseList.Replace2("접수실", "certPwd", "", "", "", "", "", "", txtCertPwd.Text)
        BaseListData.접수실.QR사용여부 = chkQRCode.Checked
        ' Clearing the room option here keeps QR선택진료실 false whenever QR사용여부 is false.
        If chkQRCode.Checked = False Then
            chkQR선택진료실.Checked = False
        End If
        BaseListData.접수실.QR선택진료실 = chkQR선택진료실.Checked

        JupsuGubunSave()

    End Sub
    Private Sub JupsuGubunSave()

        '현재 스프레드 TextList를 리턴 : ByVal sheet As SheetView, ByVal col As Integer
        Dim list As List(Of String) = MSLib.CellStringToList(sprJGubun.Sheets(0), 0) '접수실구분
        Dim 사용 As String = ""
        If chk접수구분사용.Checked Then 사용 = "1"
        Dim 내역 As String = Join(list.ToArray(), vbCrLf)

        clsBaseList.Replace("접수실", "접수구분", 사용, 내역)

    End Sub

    ''' <summary>
    ''' The chosen image goes into SettingsBytes straight away, independent of Save_Data.
    ''' </summary>
    Private Sub btnHiraCertImage_Click(sender As Object, e As EventArgs) Handles btnHiraCertImage.Click
        ' 파일 업로드 대화상자 열기
        Using openFileDialog As New OpenFileDialog()
            If openFileDialog.ShowDialog() = DialogResult.OK Then
                Try
                    ' 선택한 이미지를 picHiraCertImage 픽처 박스에 표시
                    Dim 새이미지 As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(openFileDialog.FileName)))
                    ' The new image is shown before the old one is disposed, so the box never
                    ' holds a disposed image.
                    Dim 이전이미지 As Image = picHiraCertImage.Image
                    picHiraCertImage.Image = 새이미지
                    이전이미지?.Dispose()

                    SettingsBytes.Hira공인인증이미지 = picHiraCertImage.Image.ToBytes(Nothing)
                Catch ex As Exception
                    ' 파일 로드 중에 오류 발생 시 처리
                    Msg("이미지 등록 오류가 발생하였습니다.", MessageBoxButtons.OK, 1, "")
                End Try
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Disposes the shown image and clears the stored bytes at once.
    ''' </summary>
    Private Sub btnHiraCertImageDel_Click(sender As Object, e As EventArgs) Handles btnHiraCertImageDel.Click
        ' picHiraCertImage에서 이미지 제거 및 메모리 해제
        picHiraCertImage.Image?.Dispose()
        picHiraCertImage.Image = Nothing
        SettingsBytes.Hira공인인증이미지 = Nothing
    End Sub

    Private Sub chkQRCode_CheckedChanged(sender As Object, e As EventArgs) Handles chkQRCode.CheckedChanged

        ' Load_Data sets chkQRCode, which raises this event, so the room option's enabled state
        ' follows the loaded value.
        chkQR선택진료실.Enabled = chkQRCode.Checked

    End Sub
End Class
