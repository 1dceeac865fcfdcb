''' <summary>
''' Soft-deletes a patient survey row after the user confirms. It sets hdl_dc to '1' and records the
''' user and a timestamp, and the readers in HemodialysislistRepository then skip that row.
''' </summary>
Public Class OptEvalucationRepository

    Public Shared Function HdlDelete(nhdlR As HemoDialysisListRecord) As Boolean
        Dim sql As String

        ' An Auto of 0 means the row was never saved, so there is nothing to mark and success is
        ' reported without asking the user.
        If nhdlR.Auto = 0 Then Return True
        If pelnodexModCommon.modCommon.Msg("해당차트(" & nhdlR.Chart & "-" & nhdlR.Suname & ")님의 환자조사표를 삭제하시겠습니까?", System.Windows.Forms.MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
            Return False
        End If
        ' The row stays in the table; DATE_FORMAT stamps it as yyyyMMddHHmmss from the database
        ' server's clock.
        sql = " UPDATE hemodialysislist SET 
    hdl_dc = '1', 
    hdl_dcuser = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(pelnodexModCommon.modCommon.USERNAME & "") & "',
    hdl_dcdate = DATE_FORMAT(Now(),'%Y%m%d%H%i%s') 
    WHERE hdl_auto = " & nhdlR.Auto & " "
        '환자조사표 Master 부분을 업데이트한다.
        pelnodexModCommon.modCommon.My_EXECUTE(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)

        Return True
    End Function

End Class
