' Holds two nested structures of frmNhicCostSurvey. selectRecord bundles string fields and an
' untyped clsYongsu reference. nhicCostRecord is filled one row at a time by dataReadFromDr, which
' resets every field through Initialize and then copies trimmed column values from a DataRow. The
' Initialize methods are needed because a new structure starts with Nothing in every reference
' field.
Imports pelnodexModCommon

Partial Public Class frmNhicCostSurvey
    Inherits DevComponents.DotNetBar.OfficeForm

#Region "Variables"

    Private Structure selectRecord
        Dim Saup As String
        Dim yoyangGubun As String
        Dim yoyangKiho As String
        Dim Sym As String
        Dim Eym As String
        Dim jinryoDbName As String
        Dim jinryoDir As String
        Dim Chart As String
        Dim clsYongsu As Object ' clsYongsu 

        Public Sub Initialize()
            Saup = ""
            yoyangKiho = ""
            yoyangGubun = ""
            Sym = ""
            Eym = ""
            jinryoDbName = ""
            jinryoDir = ""
            Chart = ""
            clsYongsu = Nothing
        End Sub
    End Structure

    Partial Private Structure nhicCostRecord

        Public Sub Initialize()
            Auto = 0
            Yoyangkiho = ""
            yoyangGubun = ""
            Saup = ""
            Weibgu = ""
            Chart = ""
            Yuhyung = ""
            Jongbl = ""
            jakYuhyung = ""
            Suname = ""
            Jumin = ""
            Ymd = ""
            Teymd = ""
            Gonghyu = ""
            Ilsu = 0
            DRG = ""
            Kwamok = ""
            fSkCode = ""
            lSkCode = ""
            SusulCode = ""
            vCode = ""
            Ilyun = 0
            nhicText = ""
            nhicSubText = ""
            birthSex = ""
            nclR = Nothing
            ' ReDim Preserve on Nothing creates a one-element array, so nclR(0) can be indexed
            ' right after a reset without a null check.
            ReDim Preserve nclR(0)
        End Sub

        Public Sub dataReadFromDr(dR As DataRow)
            ' Resetting first also sets Auto to 0 and shrinks nclR back to one element, because
            ' neither is read from the row.
            Me.Initialize()
            ' Concatenating with "" turns a DBNull column into an empty string before Trim.
            Yoyangkiho = Trim(dR("nl_yoyangkiho") & "")
            yoyangGubun = Trim(dR("nl_yoyanggubun") & "")
            Saup = Trim(dR("nl_saup") & "")
            Weibgu = Trim(dR("nl_weibgu") & "")
            Chart = Trim(dR("nl_chart") & "")
            Yuhyung = Trim(dR("nl_yuhyung") & "")
            Jongbl = Trim(dR("nl_jongbl") & "")
            jakYuhyung = Trim(dR("nl_jakyuhyung") & "")
            Suname = Trim(dR("nl_suname") & "")
            Jumin = modCommon.DecryptValue(Trim(dR("nljumin") & ""), modCommon.WSREC.Setup237)
            Ymd = Trim(dR("nl_ymd") & "")
            Teymd = Trim(dR("nl_teymd") & "")
            Gonghyu = Trim(dR("nl_gonghyu") & "")
            ' CInt has no such guard, so nl_ilsu and nl_ilyun must hold numeric values.
            Ilsu = CInt(dR("nl_ilsu"))
            DRG = Trim(dR("nl_drg") & "")
            Kwamok = Trim(dR("nl_kwamok") & "")
            fSkCode = Trim(dR("nl_fskcode") & "")
            lSkCode = Trim(dR("nl_lskcode") & "")
            SusulCode = Trim(dR("nl_susulcode") & "")
            vCode = Trim(dR("nl_vcode") & "")
            Ilyun = CInt(dR("nl_ilyun"))
            nhicText = Trim(dR("nl_nhictext") & "")
            nhicSubText = Trim(dR("nl_nhiccodetext") & "")
            ' Runs after Jumin is decrypted. It takes the first four characters of birthDaySeek's
            ' result plus Jumin's seventh character (Mid is 1-based), so "ABCDEF" and "1234567890"
            ' give "ABCD7".
            birthSex = Strings.Left(modNhicBgiupUpload.birthDaySeek(Jumin), 4) & Mid(Jumin, 7, 1)
        End Sub

    End Structure

#End Region

End Class
