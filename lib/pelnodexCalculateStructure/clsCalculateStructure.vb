Namespace pelnodexCalculateStructure

    ''' <summary>
    ''' The records the claim calculation passes around: a visit row (jrRecord), an inpatient stay
    ''' (ittRecord), a fee code as the calculation reads it (wysRecord) and the amounts of one fee
    ''' category (snTotalSubRecord). Initialize sets every text to "" and every number to 0.
    ''' </summary>
    Public Class clsCalculateStructure

        ''' <summary>One treatment row of a monthly jr table (jr_*).</summary>
        Public Structure jrRecord
            Dim Auto As Double
            Dim Saup As String
            Dim Weibgu As String
            Dim Chart As String
            Dim Yuhyung As String
            Dim Jinchal As String
            Dim Ymd As String
            Dim Chojae As String
            Dim Age As Integer
            Dim Suname As String
            Dim Jumin As String
            Dim Kwamok As String
            Dim Toyak As Integer
            Dim EncType As String

            Public Sub Initialize()
                Auto = 0 : Age = 0 : Toyak = 0
                Saup = "" : Weibgu = "" : Chart = "" : Yuhyung = "" : Jinchal = "" : Ymd = ""
                Chojae = "" : Suname = "" : Jumin = "" : Kwamok = "" : EncType = ""
            End Sub
        End Structure

        ''' <summary>One inpatient stay (it) with the insurance period (ich) it is charged under.</summary>
        Public Structure ittRecord
            Dim Chart As String
            Dim Ibymd As String
            Dim Teymd As String
            Dim Tetime As String
            Dim Yuhyung As String
            Dim Jinchal As String
            Dim bscode As String
            Dim Gubun As String
            Dim Startymd As String
            Dim Endymd As String
            Dim Saup As String
            Dim Kwamok As String
            Dim reInIndex As String

            Public Sub Initialize()
                Chart = "" : Ibymd = "" : Teymd = "" : Tetime = "" : Yuhyung = "" : Jinchal = ""
                bscode = "" : Gubun = "" : Startymd = "" : Endymd = "" : Saup = "" : Kwamok = ""
                reInIndex = ""
            End Sub
        End Structure

        ''' <summary>
        ''' A fee code as read for one day and insurance type: its price and codes, and the
        ''' flags (Wys3 … Wys15, extendCode, naiChk) the surcharge rules test. ReadResult is ""
        ''' when the code was read, otherwise why not.
        ''' </summary>
        Public Structure wysRecord
            Dim ReadResult As String
            Dim Danga As Double
            Dim hCode As String
            Dim mCode As String
            Dim yCode As String
            Dim Gu As String
            Dim Wys3 As String
            Dim Wys8 As String
            Dim Wys9 As String
            Dim Wys14 As String
            Dim Wys15 As String
            Dim extendCode As String
            Dim naiChk As String
            Dim Yakgu As String
            Dim notJumsu As String

            Public Sub Initialize()
                ReadResult = "" : Danga = 0 : hCode = "" : mCode = "" : yCode = "" : Gu = ""
                Wys3 = "" : Wys8 = "" : Wys9 = "" : Wys14 = "" : Wys15 = ""
                extendCode = "" : naiChk = "" : Yakgu = "" : notJumsu = ""
            End Sub
        End Structure

        ''' <summary>
        ''' The amounts of one fee category: patient share (bonKumak), insurer share (chungKumak),
        ''' full-pay (allKumak), non-covered (bigupKumak), selective (selectKumak), total
        ''' (chongKumak) and the further sums Kumak1, Kumak2, tKumak1 … tKumak4.
        ''' </summary>
        Public Structure snTotalSubRecord
            Dim bonKumak As Double
            Dim chungKumak As Double
            Dim allKumak As Double
            Dim bigupKumak As Double
            Dim selectKumak As Double
            Dim chongKumak As Double
            Dim Kumak1 As Double
            Dim Kumak2 As Double
            Dim tKumak1 As Double
            Dim tKumak2 As Double
            Dim tKumak3 As Double
            Dim tKumak4 As Double

            Public Sub Initialize()
                bonKumak = 0 : chungKumak = 0 : allKumak = 0 : bigupKumak = 0 : selectKumak = 0
                chongKumak = 0 : Kumak1 = 0 : Kumak2 = 0 : tKumak1 = 0 : tKumak2 = 0 : tKumak3 = 0
                tKumak4 = 0
            End Sub
        End Structure

    End Class

End Namespace
