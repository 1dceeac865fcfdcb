' Settings page for common items, driven through IMasterSetting. Load_Data fills the controls from
' the stored settings, with WSREC supplying defaults and feature switches, and Save_Data writes
' the same controls back through clsBaseList and BaseListData. The icon chosen in pbIcon is kept
' as a bitmap until save, when it is stored as PNG bytes. The base-exam grid holds ten rows keyed
' 1 to 10, and a row with no stored record shows its WSREC default name.
Imports pelnodexModCommon
Imports elveNix.MSLib

Public Class UserMS_공통항목
    Implements IMasterSetting


    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' Passes this page to TextView1, whose SelectedMouseEnter event is answered by the handler
        ' below.
        TextView1.EventControls(Me)

    End Sub

    Public Sub TextView1_SelectedMouseEnter(control As Control) Handles TextView1.SelectedMouseEnter
        ' Looks up the text TextInjecter1 holds for the hovered control and shows it in TextView1.
        Dim Multi = TextInjecter1.GetMultiText(control)
        TextView1.MultiText = Multi
    End Sub

    Public Sub Load_Data() Implements IMasterSetting.Load_Data

        ' The Yes/No pair are radio buttons, so setting one clears the other.
        If BaseListR.공통항목.프로그램권한체크 Then
            chkHochulY.Checked = True
        Else
            chkHochulN.Checked = True
        End If


        ' With no stored icon the null-conditional gives Nothing, leaving the picture box empty
        ' instead of throwing.
        pbIcon.Image = BaseListR.Icon?.ToBitmap()

        'D/C, 추가처방 메세지 처방일자별 알림
        chkDCMsg.Checked = clsBaseList.Exists("msg", "day")

        Dim optCls As RadioButton() = {optBsCodeDisp0, optBsCodeDisp1, optBsCodeDisp2, optBsCodeDisp3, optBsCodeDisp4}
        ' Clamp keeps any stored value inside 0 to 4, so 7 selects optBsCodeDisp4 and -1 selects
        ' optBsCodeDisp0.
        optCls(Clamp(BaseListR.bsCodeDisp, 0, UBound(optCls))).Checked = True

        ' When the feature is off the group stays as designed and its checkbox is not loaded;
        ' Save_Data skips it under the same test.
        If WSREC.환자특정정보사용여부 = True Then
            grp환자특정정보.Enabled = True
            chk환자특정정보현재입원자기준.Checked = BaseListData.환자특정정보.현재입원일자기준
        End If

        Chk마지막식이자동입력.Checked = BaseListData.식이표시.마지막식이자동입력

        ' Clearing first matters because default rows below set only column 0, so columns 1 to 3
        ' would otherwise keep old values.
        SpreadClear(spr기초검사.Sheets(0))
        KichoGumsaSetLoad()
    End Sub

    Public Sub Save_Data() Implements IMasterSetting.Save_Data

        '아이콘 이미지
        If pbIcon.Image IsNot Nothing Then
            ' The icon is saved as PNG bytes even though it was picked from an .ico file.
            clsBaseList.Replace("icon", "", "", "", "", Nothing, Nothing, Nothing, Image2Byte(pbIcon.Image, System.Drawing.Imaging.ImageFormat.Png))
        Else
            clsBaseList.Delete("icon", "")
        End If

        If chkHochulY.Checked = True Then
            clsBaseList.Replace("공통항목", "프로그램권한체크", "Y")
        Else
            clsBaseList.Replace("공통항목", "프로그램권한체크", "N")
        End If

        SaveCheckBox(chkDCMsg, "msg", "day")

        ' The old record is deleted and rewritten only for an index above 0, so option 0 or no
        ' selection (-1) is stored as absence; optBsCodeDisp3 stores "3".
        clsBaseList.Delete("병동표시설정")
        Dim cod = {optBsCodeDisp0.Checked, optBsCodeDisp1.Checked, optBsCodeDisp2.Checked, optBsCodeDisp3.Checked, optBsCodeDisp4.Checked}
        Dim cIndex = Array.IndexOf(cod, True)
        If cIndex > 0 Then
            clsBaseList.Replace("병동표시설정", cIndex.ToString())
        End If

        If WSREC.환자특정정보사용여부 = True Then
            BaseListData.환자특정정보.현재입원일자기준 = If(chk환자특정정보현재입원자기준.Checked, "1", "0")
        End If
        BaseListData.식이표시.마지막식이자동입력 = If(Chk마지막식이자동입력.Checked, "1", "0")

        KichoGumsaSetSave()

    End Sub

    Private Sub btnIconClear_Click(sender As Object, e As EventArgs) Handles btnIconClear.Click
        If pbIcon.Image IsNot Nothing Then
            ' Disposing before dropping the reference releases the bitmap's GDI resources.
            pbIcon.Image.Dispose()
            pbIcon.Image = Nothing
        End If
    End Sub

    Private Sub pbIcon_Click(sender As Object, e As EventArgs) Handles pbIcon.Click


        Try
            Using dia As OpenFileDialog = New OpenFileDialog
                dia.InitialDirectory = Application.StartupPath
                dia.Filter = "icon files (*.ico)|*.ico"
                dia.RestoreDirectory = True

                If dia.ShowDialog() = DialogResult.OK Then
                    Using icon As Icon = New Icon(dia.FileName)
                        ' The old image is disposed only after the new bitmap is assigned;
                        ' ToBitmap makes a separate bitmap, so disposing the Icon does not affect
                        ' it.
                        Dim oldImage = pbIcon.Image
                        pbIcon.Image = icon.ToBitmap()
                        If oldImage IsNot Nothing Then oldImage.Dispose()
                    End Using
                End If
            End Using


        Catch ex As Exception
            ' Any failure, such as an unreadable file, shows this message and keeps the current
            ' image.
            Msg("아이콘을 불러오는 도중 오류가 발생하였습니다.", MessageBoxButtons.OK, 1, "")
        End Try

    End Sub

    Private Sub KichoGumsaSetLoad()
        Dim Sht = spr기초검사.Sheets(0)
        ' Keys run 1 to 10, and row r = i - 1, so key 1 fills row 0.
        For i = 1 To 10
            Dim r = i - 1
            Dim 기초검사 As String = ""
            If clsBaseList.Exists("기초검사", i) Then
                With clsBaseList.Get_DataTable("기초검사", i, "bl_myung", "bl_etc1", "bl_etc2", "bl_etc3").Rows(0)
                    Sht.Cells(r, 0).Value = .Item("bl_myung")
                    Sht.Cells(r, 1).Value = .Item("bl_etc1")
                    Sht.Cells(r, 2).Value = .Item("bl_etc2")
                    Sht.Cells(r, 3).Value = .Item("bl_etc3")
                End With
            Else
                ' With no record, key i takes WSREC.KichoGum(i-1) as its name, e.g. key 3 uses
                ' KichoGum2.
                Select Case i
                    Case 1
                        기초검사 = WSREC.KichoGum0
                    Case 2
                        기초검사 = WSREC.KichoGum1
                    Case 3
                        기초검사 = WSREC.KichoGum2
                    Case 4
                        기초검사 = WSREC.KichoGum3
                    Case 5
                        기초검사 = WSREC.KichoGum4
                    Case 6
                        기초검사 = WSREC.KichoGum5
                    Case 7
                        기초검사 = WSREC.KichoGum6
                    Case 8
                        기초검사 = WSREC.KichoGum7
                    Case 9
                        기초검사 = WSREC.KichoGum8
                    Case 10
                        기초검사 = WSREC.KichoGum9
                End Select
                Sht.Cells(r, 0).Value = 기초검사
            End If
        Next
    End Sub
    Private Sub KichoGumsaSetSave()

        Dim Sht = spr기초검사.Sheets(0)

        For i = 1 To 10
            Dim r = i - 1
            ' The columns are name, max, min and check, matching the order Load reads them.
            Dim kic = Trim(Sht.Cells(r, 0).Value)
            Dim max = Trim(Sht.Cells(r, 1).Value)
            Dim min = Trim(Sht.Cells(r, 2).Value)
            Dim chk = ""
            If Trim(Sht.Cells(r, 3).Value) <> "" Then
                ' Only the first character is kept, so "Yes" is saved as "Y".
                chk = Strings.Left(Sht.Cells(r, 3).Value, 1)
            End If
            ' A row with a blank name is not written, and any record already stored under that key
            ' stays as it was.
            If kic <> "" Then
                clsBaseList.Replace("기초검사", i, kic, max, min, chk, Nothing, Nothing, Nothing)
            End If
        Next

    End Sub
End Class
