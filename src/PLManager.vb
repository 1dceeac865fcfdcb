Imports pelnodexModCommon

''' <summary>The link to the height scale and blood-pressure meter (연동관련 › 신장계혈압계연동), through interface.intfresult.</summary>
Public Class PLManager

    ''' <summary>Adds the blood-pressure columns to an interface table made before the BP meter was linked.</summary>
    Public Sub CreateBpEqIntf()
        My_EXECUTE(myCon, "ALTER TABLE intfresult ADD COLUMN IF NOT EXISTS ir_bphigh varchar(10) NOT NULL DEFAULT '',
                                                  ADD COLUMN IF NOT EXISTS ir_bplow varchar(10) NOT NULL DEFAULT '',
                                                  ADD COLUMN IF NOT EXISTS ir_pulse varchar(10) NOT NULL DEFAULT ''", "interface")
    End Sub

End Class
