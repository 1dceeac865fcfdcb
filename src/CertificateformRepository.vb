' Lists certificate forms whose cf_jungji is the open-ended '99991231', one row per cf_form in
' ascending order, as a raw query result.
Imports ConvenientLib.Common.Sqls
Imports ConvenientLib.Extensions.DataReaderEx
Imports pelnodexModels
Imports System.Linq
Imports pelnodexModCommon.modCommon

Public Class CertificateformRepository

    Public Shared Function CheckJungjiLoad()
        Dim q = " SELECT cf_form, cf_formname FROM certificateform 
    WHERE cf_jungji = '99991231' 
    GROUP BY cf_form 
    ORDER BY cf_form ASC "

        Return My_SELECT(myCon, q, WSREC.DBDir)
    End Function
End Class
