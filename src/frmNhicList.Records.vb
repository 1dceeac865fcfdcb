' Defines the record shapes used by the frmNhicList form, turns a data row of ncl_ columns into a
' code-list record, looks up a name by chart, and shows or hides the chart box. nclReadFromDr
' fills a nhicCodeListRecord from the row and then works out its nhic fields from Gu, Yakgu and
' the dose counts. nhicListRecord holds nhicCodeListRecord entries in its nclR array, and
' selectRecord holds query criteria. wjSunameSeek reads table wj through My_SELECT. The two click
' handlers switch txtChart between visible and hidden.
Imports System.Runtime.InteropServices
Imports pelnodexCalculateStructure
Imports pelnodexModCommon.modCommon
Imports pelnodexModels.commonModels
Imports pelnodexModels.modelCsp
Imports Newtonsoft.Json
Imports ConvenientLib
Imports pelnodexModCommon
Imports pelnodexModels
Imports pelnodexControls
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraBars.Docking2010
Imports System.Linq

Partial Public Class frmNhicList
    Inherits DevComponents.DotNetBar.OfficeForm


#Region "nhic code list record"

    '--> nhic code 리스트 레코드 정의
    Private Structure nhicCodeListRecord
        Public Saup As String
        Public Weibgu As String
        Public Chart As String
        Public Yuhyung As String
        Public Ymd As String
        Public Ilyun As Integer
        Public Dup As Integer
        Public inKey As String
        Public ysCode As String
        Public yCode As String
        Public ysMyung As String
        Public hCode As String
        Public mCode As String
        Public ohCode As String
        Public omCode As String
        Public hmCode As String
        Public weCode As String
        Public Gu As String
        Public Yakgu As String
        Public Gasan As String
        Public Ilto As Double
        Public Haesu As Integer
        Public hToyak As Double
        Public Chongto As Integer
        Public Danga As Double
        Public Kumak As Double
        Public bonKumak As Double
        Public chungKumak As Double
        Public allKumak As Double
        Public selectKumak As Double
        Public bigupKumak As Double
        Public Habang As String

        Public bonIndex As String

        ''' <summary>
        ''' These four fields are not read from the row: nclReadFromDr works them out from Gu,
        ''' Yakgu, Ilto, Haesu, hToyak and Chongto. nhicHaesu is a Double, so it can hold a
        ''' fractional Ilto where Haesu, an Integer, cannot.
        ''' </summary>
        Public nhicGu As String
        Public nhicHaesu As Double
        Public nhicChongto As Integer
        Public nhicHToyak As Double

        ''' <summary>
        ''' String fields of a new structure start as Nothing, so callers run Initialize after New
        ''' to make them empty strings and zero the numbers. nclReadFromDr does this before it fills
        ''' any field.
        ''' </summary>
        Public Sub Initialize()

            Saup = ""
            Weibgu = ""
            Chart = ""
            Yuhyung = ""
            Ymd = ""
            Ilyun = 0
            Dup = 0
            inKey = ""
            ysCode = ""
            yCode = ""
            ysMyung = ""
            hCode = ""
            mCode = ""
            ohCode = ""
            omCode = ""
            hmCode = ""
            weCode = ""
            Gu = ""
            Yakgu = ""
            Gasan = ""
            Ilto = 0
            Haesu = 0
            hToyak = 0
            Chongto = 0
            Danga = 0
            Kumak = 0
            bonKumak = 0
            chungKumak = 0
            allKumak = 0
            selectKumak = 0
            bigupKumak = 0
            Habang = ""

            bonIndex = ""

            nhicGu = ""
            nhicHaesu = 0
            nhicChongto = 0
            nhicHToyak = 0

        End Sub

    End Structure
#End Region

    '--> nhic 리스트 레코드 정의
    Private Structure nhicListRecord
        Public Yoyangkiho As String
        Public yoyangGubun As String
        Public Saup As String
        Public Weibgu As String
        Public Chart As String
        Public Yuhyung As String
        Public Jongbl As String
        Public jakYuhyung As String
        Public Suname As String
        Public Jumin As String
        Public Ymd As String
        Public Teymd As String
        Public Gonghyu As String
        Public Ilsu As Integer
        Public DRG As String
        Public Kwamok As String
        Public fSkCode As String
        Public lSkCode As String
        Public SusulCode As String
        Public vCode As String
        Public Ilyun As Int64

        Public subR() As clsCalculateStructure.snTotalSubRecord
        Public ChongKumak As Double
        Public sangKumak As Double

        Public nhicText As String
        Public nhicSubText As String
        Public nclR() As nhicCodeListRecord

        Public Sub Initialize()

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

            ' subR is set to Nothing first, so ReDim Preserve has nothing to keep. Each Initialize
            ' therefore gives a fresh 27-slot array (indexes 0 to 26) of default sub-records.
            subR = Nothing
            ReDim Preserve subR(26)

            ChongKumak = 0
            sangKumak = 0
            nhicText = ""
            nhicSubText = ""

            ' nclR also starts as a fresh one-slot array. Its slot 0 is a default record whose
            ' Initialize has not run, so its strings are Nothing.
            nclR = Nothing
            ReDim Preserve nclR(0)
        End Sub

    End Structure



    '--> select를 위한 레코드 정의
    Private Structure selectRecord
        Public Saup As String
        Public yoyangGubun As String
        Public yoyangKiho As String
        Public Sym As String
        Public Eym As String
        Public jinryoDbName As String
        Public jinryoDir As String
        Public Chart As String
        Public clsYongsu As Object

        ''' <summary>
        ''' Resets every criterion to empty and drops the clsYongsu reference.
        ''' </summary>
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

    ''' <summary>
    ''' Text columns are joined with "" so that a DBNull becomes an empty string, and are then
    ''' trimmed. Numeric columns are assigned straight through implicit conversion, so a DBNull in
    ''' any of them throws instead of giving zero.
    ''' </summary>
    Private Function nclReadFromDr(dR As DataRow) As nhicCodeListRecord

        Dim nclR = New nhicCodeListRecord()
        nclR.Initialize()

        nclR.Saup = Trim(dR("ncl_saup") & "")
        nclR.Weibgu = Trim(dR("ncl_weibgu") & "")

        nclR.Chart = Trim(dR("ncl_chart") & "")
        nclR.Yuhyung = Trim(dR("ncl_yuhyung") & "")
        nclR.Ymd = Trim(dR("ncl_ymd") & "")
        nclR.Ilyun = dR("ncl_ilyun")
        nclR.Dup = dR("ncl_dup")
        nclR.inKey = Trim(dR("ncl_inkey") & "")
        nclR.ysCode = Trim(dR("ncl_yscode") & "")
        nclR.yCode = Trim(dR("ncl_ycode") & "")
        nclR.ysMyung = Trim(dR("ncl_ysmyung") & "")
        nclR.hCode = Trim(dR("ncl_hcode") & "")
        nclR.mCode = Trim(dR("ncl_mcode") & "")
        nclR.ohCode = Trim(dR("ncl_ohcode") & "")
        nclR.omCode = Trim(dR("ncl_omcode") & "")
        nclR.hmCode = Trim(dR("ncl_hmcode") & "")
        nclR.weCode = Trim(dR("ncl_wecode") & "")

        nclR.Gu = Trim(dR("ncl_gu") & "")
        nclR.Yakgu = Trim(dR("ncl_yakgu") & "")
        nclR.Gasan = Trim(dR("ncl_gasan") & "")
        nclR.Ilto = dR("ncl_ilto")
        nclR.Haesu = dR("ncl_haesu")
        nclR.hToyak = dR("ncl_htoyak")
        nclR.Chongto = dR("ncl_chongto")
        nclR.Danga = dR("ncl_danga")
        nclR.Kumak = dR("ncl_kumak")
        nclR.bonKumak = dR("ncl_bonkumak")
        nclR.chungKumak = dR("ncl_chungkumak")
        nclR.allKumak = dR("ncl_allkumak")
        nclR.selectKumak = dR("ncl_selectkumak")
        nclR.bigupKumak = dR("ncl_bigupkumak")
        ' The Habang field is filled from the column named ncl_hanbang.
        nclR.Habang = Trim(dR("ncl_hanbang") & "")

        ' nhicGu is whatever nhicGuSeek returns for the trimmed Gu.
        nclR.nhicGu = nhicGuSeek(nclR.Gu)

        ' When Yakgu is "8", Ilto becomes nhicHaesu. For example, Ilto 1.5 with Haesu 3 gives
        ' nhicHaesu 1.5, and nhicHToyak stays 0. When Yakgu is "3" or "4", both Haesu and hToyak
        ' are copied. Any other value copies Haesu only, which leaves nhicHToyak at 0.
        Select Case Trim(nclR.Yakgu)
        Case "8"
            nclR.nhicHaesu = nclR.Ilto

        Case "3", "4"
            nclR.nhicHaesu = nclR.Haesu
            nclR.nhicHToyak = nclR.hToyak
        Case Else
            nclR.nhicHaesu = nclR.Haesu

        End Select
        ' Chongto is copied whatever the Yakgu value.
        nclR.nhicChongto = nclR.Chongto


        Return nclR
    End Function
    ''' <summary>
    ''' Returns the trimmed wj_csuname of the first wj row whose chart matches. The decrypted
    ''' wj_jumin comes back through the ByRef Jumin. If no row matches, both the return value and
    ''' Jumin are empty strings.
    ''' </summary>
    Public Function wjSunameSeek(Chart As String, Optional ByRef Jumin As String = "") As String
        Dim strSql As String, tb As DataTable

        ' The wj_jumin column expression comes from Decryptsql. wj_enctype is selected because
        ' DecryptValue needs it with the stored jumin text.
        strSql = " SELECT " & Decryptsql("wj_jumin", "wj_jumin") & ", wj_enctype, wj_csuname FROM wj "
        ' A Nothing chart becomes an empty string, and the value is passed through
        ' MySqlHelper.EscapeString before it is placed inside the quotes.
        strSql = strSql & " WHERE wj_chart = '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(Chart, "")) & "' "

        tb = My_SELECT(myCon, strSql, WSREC.DBDir)
        If (tb.Rows.Count = 0) Then
            Jumin = ""
            Return ""
        Else
            Jumin = DecryptValue(Trim(tb.Rows(0)("wj_jumin") & ""), Trim(tb.Rows(0)("wj_enctype") & ""))
            Return Trim(tb.Rows(0)("wj_csuname") & "")
        End If

    End Function
    ''' <summary>
    ''' Any click on the top panel flips txtChart's visibility, so two clicks bring it back to how
    ''' it was.
    ''' </summary>
    Private Sub pnlTop_Click(sender As Object, e As EventArgs) Handles pnlTop.Click
        If txtChart.Visible = True Then
            txtChart.Visible = False
        Else
            txtChart.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Does the same toggle as the panel, but only for the right mouse button. Left and middle
    ''' clicks on the title do nothing.
    ''' </summary>
    Private Sub lblTitle_MouseClick(sender As Object, e As MouseEventArgs) Handles lblTitle.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If txtChart.Visible = True Then
                txtChart.Visible = False
            Else
                txtChart.Visible = True
            End If
        End If
    End Sub
End Class
