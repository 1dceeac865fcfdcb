''' <summary>
''' A plain data holder for one record of a list: scalar string and number properties, groups of
''' code, name and flag strings, fixed-size arrays of slot values and dates, month arrays, and
''' integer finish counters. New gives every array property its size so callers can index into them
''' at once. hdlRecordClear returns the scalar properties to empty strings, zeros or "0" so one
''' instance can be refilled. No member computes anything; all meaning comes from the code that
''' fills and reads the properties.
''' </summary>
Public Class HemoDialysisListRecord
    Public Property Auto As Double
    Public Property Saup As String
    Public Property Year As String
    Public Property Weibgu As String
    Public Property Chart As String
    Public Property Jinchal As String
    Public Property docName As String
    Public Property docMeonheo As String
    Public Property Suname As String
    Public Property Sex As String
    Public Property birthDay As String
    Public Property Ibymd As String
    Public Property skCode As String
    Public Property skName As String
    Public Property hosGubun As String
    Public Property Status As String
    ''' <summary>
    ''' Gubun and Count get upper bound 6 in New, so each has seven slots, index 0 to 6. Every other
    ''' array given bound 6 there has the same size, so loops over these arrays must stop at index
    ''' 6.
    ''' </summary>
    Public Property Gubun As String()
    Public Property Count As Integer()
    Public Property First1 As String
    Public Property Firstymd1 As String
    Public Property First2 As String
    Public Property Firstymd2 As String

    Public Property Cause As String
    Public Property Heart As String
    Public Property he_skCode As String
    Public Property he_skName As String
    ''' <summary>
    ''' Unlike br_Gubun and the other organ flag strings, he_Gubun is an array; New gives it upper
    ''' bound 4, so five slots, index 0 to 4.
    ''' </summary>
    Public Property he_Gubun As String()
    Public Property Brain As String
    Public Property br_skCode As String
    Public Property br_skName As String
    Public Property br_Gubun As String
    Public Property Liver As String
    Public Property li_skCode As String
    Public Property li_skName As String
    Public Property li_Gubun As String
    Public Property Stomach As String
    Public Property st_skCode As String
    Public Property st_skName As String
    Public Property st_Gubun As String
    Public Property Lungs As String
    Public Property lu_skCode As String
    Public Property lu_skName As String
    Public Property lu_Gubun As String
    Public Property Tumor As String
    Public Property tu_skCode As String
    Public Property tu_skName As String
    Public Property tu_Gubun As String
    Public Property Diabetic As String
    Public Property di_skCode As String
    Public Property di_skName As String
    Public Property di_Gubun As String
    Public Property Disability As String
    Public Property disType As String
    ''' <summary>
    ''' Height is a Double, and hdlRecordClear sets it to 0 rather than to an empty string.
    ''' </summary>
    Public Property Height As Double
    Public Property wg_Check As String()
    ''' <summary>
    ''' before_Weight and after_Weight are Double arrays, so an unset slot reads as 0. String arrays
    ''' such as wg_Check start with Nothing in each slot instead.
    ''' </summary>
    Public Property before_Weight As Double()
    Public Property after_Weight As Double()
    Public Property Appropriate As String()
    Public Property ap_Date As String()
    Public Property ap_Value1 As Double()
    Public Property ap_Value2 As Double()
    Public Property Vas_1 As String()
    Public Property Vas_1_1 As String()
    Public Property Vas_2 As String()
    Public Property Vas_2_1 As String()
    Public Property Vas_3 As String()
    Public Property Vas_3_1 As String()

    Public Property Hb As String()
    Public Property hb_Date As String()
    Public Property hb_Value As Double()
    Public Property Plt As String()
    Public Property Tp As String()
    Public Property Alb As String()
    Public Property alb_Value As Double()
    Public Property Glu As String()
    Public Property Bun As String()
    Public Property Cre As String()
    Public Property cre_Value As Double()
    Public Property Ua As String()
    Public Property Na As String()
    Public Property K As String()
    Public Property CaP As String()
    Public Property ca_Date As String()
    Public Property p_Date As String()
    Public Property ca_Value As Double()
    Public Property p_Value As Double()
    Public Property Tibc As String()
    Public Property Fe As String()
    Public Property Ferritin As String()
    Public Property Pth As String()
    Public Property HbA1c As String()
    Public Property ChestPA As String()
    ''' <summary>
    ''' hdlRecordClear empties these single strings but leaves the like-named month arrays further
    ''' down untouched.
    ''' </summary>
    Public Property HBsAg As String
    Public Property hbsag_Month As String
    Public Property HBsAb As String
    Public Property hbsab_Month As String
    Public Property HCVAb As String
    Public Property hcvab_Month As String
    Public Property ekg_Month As String
    Public Property EKG As String

    Public Property HDrug As String()
    Public Property hdrug_Date As String()
    ''' <summary>
    ''' Counts is a Long, separate from the Count array above, and hdlRecordClear resets it to 0.
    ''' </summary>
    Public Property Counts As Long
    ''' <summary>
    ''' lab_Satisfy is numeric and clears to 0. The satisfy and implement flags after it are strings
    ''' that clear to "0", not to "".
    ''' </summary>
    Public Property lab_Satisfy As Double
    Public Property ap_Satisfy As String
    Public Property cap_Satisfy As String
    Public Property lab_Implement As String
    Public Property hb_Satisfy As String
    Public Property hdrug_Satisfy As String
    Public Property Dc As String
    Public Property inUser As String
    Public Property upUser As String
    Public Property dcUser As String
    Public Property inDate As String
    Public Property upDate As String
    Public Property dcDate As String
    Public Property Etc1 As String
    Public Property Etc2 As String
    Public Property Etc3 As String
    Public Property Etc4 As String
    Public Property Etc5 As String

    ''' <summary>
    ''' These are arrays, unlike the like-named single strings above, and hdlRecordClear never
    ''' resets them.
    ''' </summary>
    Public Property skCodes As String()
    Public Property skNames As String()
    Public Property disTypes As String()
    Public Property hbsag_Months As String()
    Public Property hbsab_Months As String()
    Public Property hcvab_Months As String()
    Public Property ekg_Months As String()

    Public Property Symd As String
    Public Property Eymd As String
    ''' <summary>
    ''' The finish counters are Integers; hdlRecordClear sets each of them back to 0.
    ''' </summary>
    Public Property hb_Finish As Integer
    Public Property plt_Finish As Integer
    Public Property tp_Finish As Integer
    Public Property alb_Finish As Integer
    Public Property glu_Finish As Integer
    Public Property bun_Finish As Integer
    Public Property cre_Finish As Integer
    Public Property ua_Finish As Integer
    Public Property na_Finish As Integer
    Public Property k_Finish As Integer
    Public Property ca_Finish As Integer
    Public Property p_Finish As Integer
    Public Property tibc_Finish As Integer
    Public Property fe_Finish As Integer
    Public Property ferritin_Finish As Integer
    Public Property pth_Finish As Integer
    Public Property hba1c_Finish As Integer
    Public Property chestpa_Finish As Integer
    Public Property hbsag_Finish As Integer
    Public Property hbsab_Finish As Integer
    Public Property hcvab_Finish As Integer
    Public Property ekg_Finish As Integer

    ''' <summary>
    ''' baseLabCount and labCounts are both Integers cleared to 0 by hdlRecordClear.
    ''' </summary>
    Public Property baseLabCount As Integer


    Public Property labCounts As Integer

    ''' <summary>
    ''' ReDim Preserve on a property reads the current array, builds a new one with the given upper
    ''' bound, copies any old elements and assigns it back. On a fresh instance every array is still
    ''' Nothing, so this only allocates. For example, Gubun(6) yields seven elements, all Nothing,
    ''' and before_Weight(6) yields seven zeros.
    ''' </summary>
    Public Sub New()
        ReDim Preserve Gubun(6)
        ReDim Preserve Count(6)

        ' Bound 4 gives he_Gubun five slots, two fewer than the bound-6 arrays around it.
        ReDim Preserve he_Gubun(4)

        ReDim Preserve wg_Check(6)
        ReDim Preserve before_Weight(6)
        ReDim Preserve after_Weight(6)

        ReDim Preserve Appropriate(6)
        ReDim Preserve ap_Date(6)
        ReDim Preserve ap_Value1(6)
        ReDim Preserve ap_Value2(6)

        ReDim Preserve Vas_1(6)
        ReDim Preserve Vas_1_1(6)
        ReDim Preserve Vas_2(6)
        ReDim Preserve Vas_2_1(6)
        ReDim Preserve Vas_3(6)
        ReDim Preserve Vas_3_1(6)

        ReDim Preserve Hb(6)
        ReDim Preserve hb_Date(6)
        ReDim Preserve hb_Value(6)
        ReDim Preserve Plt(6)
        ReDim Preserve Tp(6)
        ReDim Preserve Alb(6)
        ReDim Preserve alb_Value(6)
        ReDim Preserve Glu(6)
        ReDim Preserve Bun(6)
        ReDim Preserve Cre(6)
        ReDim Preserve cre_Value(6)
        ReDim Preserve Ua(6)
        ReDim Preserve Na(6)
        ReDim Preserve K(6)
        ReDim Preserve CaP(6)
        ReDim Preserve ca_Date(6)
        ReDim Preserve p_Date(6)
        ReDim Preserve ca_Value(6)
        ReDim Preserve p_Value(6)
        ReDim Preserve Tibc(6)
        ReDim Preserve Fe(6)
        ReDim Preserve Ferritin(6)
        ReDim Preserve Pth(6)
        ReDim Preserve HbA1c(6)
        ReDim Preserve ChestPA(6)

        ReDim Preserve HDrug(6)
        ReDim Preserve hdrug_Date(6)

        ' These bounds differ from the bound-6 arrays. skCodes and skNames start with one slot
        ' each (bound 0), and disTypes has eleven slots (0 to 10). Each month array has thirteen
        ' slots (0 to 12). A caller that needs more skCodes entries must grow the array itself.
        ReDim Preserve skCodes(0)
        ReDim Preserve skNames(0)
        ReDim Preserve disTypes(10)
        ReDim Preserve hbsag_Months(12)
        ReDim Preserve hbsab_Months(12)
        ReDim Preserve hcvab_Months(12)

        ReDim Preserve ekg_Months(12)
    End Sub

    ''' <summary>
    ''' Resets only scalar properties. Strings become "", except the satisfy and implement flags and
    ''' Dc, which become "0"; numbers become 0. Every array property keeps its size and contents. A
    ''' reused instance therefore still holds the previous slot values until the caller overwrites
    ''' them. Calling this right after New leaves each array exactly as New sized it.
    ''' </summary>
    Public Sub hdlRecordClear()
        Auto = 0
        Saup = ""
        Year = ""
        Weibgu = ""
        Chart = ""
        Jinchal = ""

        docName = ""
        docMeonheo = ""
        Suname = ""
        Sex = ""
        birthDay = ""
        Ibymd = ""
        skCode = ""
        skName = ""
        hosGubun = ""
        Status = ""

        First1 = ""
        Firstymd1 = ""
        First2 = ""
        Firstymd2 = ""

        ' Each organ group (flag, code, name, Gubun) is cleared together. The heart group has no
        ' Gubun line here because he_Gubun is an array.
        Cause = ""
        Heart = ""
        he_skCode = ""
        he_skName = ""

        Brain = ""
        br_skCode = ""
        br_skName = ""
        br_Gubun = ""

        Liver = ""
        li_skCode = ""
        li_skName = ""
        li_Gubun = ""

        Stomach = ""
        st_skCode = ""
        st_skName = ""
        st_Gubun = ""

        Lungs = ""
        lu_skCode = ""
        lu_skName = ""
        lu_Gubun = ""

        Tumor = ""
        tu_skCode = ""
        tu_skName = ""
        tu_Gubun = ""

        Diabetic = ""
        di_skCode = ""
        di_skName = ""
        di_Gubun = ""

        Disability = ""
        disType = ""

        Height = 0
        HBsAg = ""
        hbsag_Month = ""
        HBsAb = ""
        hbsab_Month = ""
        HCVAb = ""
        hcvab_Month = ""
        EKG = ""
        ekg_Month = ""

        Counts = 0

        lab_Satisfy = 0
        ' These flags clear to the string "0" rather than "". A cleared record compared against ""
        ' will therefore not look empty, while lab_Satisfy just above is the number 0.
        ap_Satisfy = "0"
        cap_Satisfy = "0"
        lab_Implement = "0"
        hb_Satisfy = "0"
        hdrug_Satisfy = "0"

        ' Dc clears to "0". The user and date audit strings after it clear to "".
        Dc = "0"
        inUser = ""
        upUser = ""
        dcUser = ""
        inDate = ""
        upDate = ""
        dcDate = ""

        Etc1 = ""
        Etc2 = ""
        Etc3 = ""
        Etc4 = ""
        Etc5 = ""

        Symd = ""
        Eymd = ""

        ' Every finish counter returns to 0 here, including the serology and EKG counters.
        hb_Finish = 0
        plt_Finish = 0
        tp_Finish = 0
        alb_Finish = 0
        glu_Finish = 0
        bun_Finish = 0
        cre_Finish = 0
        ua_Finish = 0
        na_Finish = 0
        k_Finish = 0
        ca_Finish = 0
        p_Finish = 0
        tibc_Finish = 0
        fe_Finish = 0
        ferritin_Finish = 0
        pth_Finish = 0
        hba1c_Finish = 0
        chestpa_Finish = 0
        hbsag_Finish = 0
        hbsab_Finish = 0
        hcvab_Finish = 0
        ekg_Finish = 0

        baseLabCount = 0
        labCounts = 0

    End Sub
End Class
