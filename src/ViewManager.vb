Imports pelnodexModCommon

''' <summary>
''' The database views the screens read instead of tables; made again after the site settings were saved
''' (frmMasterSetting 저장), so a database restored or copied without them gets them back.
''' </summary>
Public Class ViewManager

    ''' <summary>yj: each drug code (ys) with its newest price row (jk).</summary>
    Private Const VIEW_YJ As String = "CREATE OR REPLACE VIEW yj AS
  SELECT ys.*, jk.* FROM ys ys JOIN jk jk ON jk.jk_code = ys.ys_code
  AND jk.jk_ymd = (SELECT MAX(j2.jk_ymd) FROM jk j2 WHERE j2.jk_code = ys.ys_code)"

    Public Sub CreateViews()
        My_EXECUTE(myCon, VIEW_YJ, WSREC.DBDir)
    End Sub

End Class
