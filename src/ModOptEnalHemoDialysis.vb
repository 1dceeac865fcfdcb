''' <summary>
''' Keeps records of the hemodialysislist and hemodialysisbase tables and maps lab names to codes.
''' Every statement runs through the shared myCon connection with WSREC.DBDir. Strings are escaped
''' by SqlText and wrapped in quotes, and numbers are concatenated into the SQL without quotes.
''' </summary>
Public Module ModOptEnalHemoDialysis

    ' Lines up to #End If repeat HemoDialysisListRecord (HemoDialysisListRecord.vb) and LabResultRecord (racord.vb)
    ' as nested types that would hide the top-level classes; they stay out of the build.
#If False Then
    ''' <summary>
    ''' HemoDialysisListRecord Class
    ''' </summary>
    Class HemoDialysisListRecord

        ''' <summary>
        ''' Auto = 0 marks a record that has no stored row yet. hdlTableInsert inserts when Auto is
        ''' not above 0 and updates by hdl_auto when it is.
        ''' </summary>
        Public Auto As Double                   '[hdl_auto] [double] NULL ,
        Public Saup As String                   '[hdl_saup] [nvarchar] (10) NULL ,
        Public Year As String                   '[hdl_year] [nvarchar] (10) NULL ,
        Public Weibgu As String                 '[hdl_weibgu] [nvarchar] (10) NULL ,
        Public Chart As String                  '[hdl_chart] [nvarchar] (20) NULL ,
        Public Jinchal As String                '[hdl_jinchal] [nvarchar] (10) NULL ,
        Public docName As String                '[hdl_docname] [nvarchar] (800) NULL ,
        Public docMeonheo As String             '[hdl_docmeonheo] [varchar] (10) NULL ,
        Public Suname As String                 '[hdl_suname] [varchar] (10) NULL ,
        Public Sex As String                    '[hdl_sex] [varchar] (10) NULL ,
        Public birthDay As String               '[hdl_birthday] [varchar] (10) NULL ,
        Public Ibymd As String                  '[hdl_ibymd] [nvarchar] (10) NULL ,
        Public skCode As String                 '[hdl_skcode] [nvarchar] (15) NULL ,
        ''' <summary>
        ''' Filled from skCode by a tab split in hdlReadFromRs. It is never saved itself, and it
        ''' stays Nothing on a record that was not read from a row.
        ''' </summary>
        Public skCodes() As String
        Public skName As String                 '[hdl_skname] [nvarchar] (2000) NULL ,
        ''' <summary>
        ''' Filled from skName by a tab split. It is not saved, and it is Nothing on a fresh record.
        ''' </summary>
        Public skNames() As String
        Public hosGubun As String               '[hdl_hosgubun] [nvarchar] (10) NULL ,
        Public Status As String                 '[hdl_status] [nvarchar] (10) NULL ,
        ''' <summary>
        ''' An array declared (6) has indices 0 to 6. Only 1 to 6 are read and saved, matching the
        ''' numbered columns; index 0 keeps its default.
        ''' </summary>
        Public Gubun(6) As String                 '[hdl_1_gubun] [nvarchar] (20) NULL ,
        '[hdl_2_gubun] [nvarchar] (20) NULL ,
        '[hdl_3_gubun] [nvarchar] (20) NULL ,
        '[hdl_4_gubun] [nvarchar] (20) NULL ,
        '[hdl_5_gubun] [nvarchar] (20) NULL ,
        '[hdl_6_gubun] [nvarchar] (20) NULL ,
        Public Count(6) As Integer                      '[hdl_1_count] [int] NULL ,
        '[hdl_2_count] [int] NULL ,
        '[hdl_3_count] [int] NULL ,
        '[hdl_4_count] [int] NULL ,
        '[hdl_5_count] [int] NULL ,
        '[hdl_6_count] [int] NULL ,
        Public First1 As String                 '[hdl_first1] [nvarchar] (10) NULL ,
        Public Firstymd1 As String              '[hdl_firstymd1] [nvarchar] (10) NULL ,
        Public First2 As String                 '[hdl_first2] [nvarchar] (10) NULL ,
        Public Firstymd2 As String              '[hdl_firstymd2] [nvarchar] (10) NULL ,
        Public Cause As String                  '[hdl_cause] [nvarchar] (1000) NULL ,
        Public Heart As String                  '[hdl_heart] [nvarchar] (10) NULL ,
        Public he_skCode As String              '[hdl_he_skcode] [nvarchar] (15) NULL ,
        Public he_skName As String              '[hdl_he_skname] [nvarchar] (1000) NULL ,
        ''' <summary>
        ''' Declared (4), giving indices 0 to 4. Only 1 to 4 map to hdl_he_gubun1 to hdl_he_gubun4.
        ''' </summary>
        Public he_Gubun(4) As String            '[hdl_he_gubun1] [nvarchar] (20) NULL ,
        '[hdl_he_gubun2] [nvarchar] (20) NULL ,
        '[hdl_he_gubun3] [nvarchar] (20) NULL ,
        '[hdl_he_gubun4] [nvarchar] (20) NULL ,
        Public Brain As String                  '[hdl_brain] [nvarchar] (10) NULL ,
        Public br_skCode As String              '[hdl_br_skcode] [nvarchar] (15) NULL ,
        Public br_skName As String              '[hdl_br_skname] [nvarchar] (1000) NULL ,
        Public br_Gubun As String               '[hdl_br_gubun] [nvarchar] (20) NULL ,
        Public Liver As String                  '[hdl_liver] [nvarchar] (10) NULL ,
        Public li_skCode As String              '[hdl_li_skcode] [nvarchar] (15) NULL ,
        Public li_skName As String              '[hdl_li_skname] [nvarchar] (1000) NULL ,
        Public li_Gubun As String               '[hdl_li_gubun] [nvarchar] (20) NULL ,
        Public Stomach As String                '[hdl_stomach] [nvarchar] (10) NULL ,
        Public st_skCode As String              '[hdl_st_skcode] [nvarchar] (15) NULL ,
        Public st_skName As String              '[hdl_st_skname] [nvarchar] (1000) NULL ,
        Public st_Gubun As String               '[hdl_st_gubun] [nvarchar] (20) NULL ,
        Public Lungs As String                  '[hdl_lungs] [nvarchar] (10) NULL ,
        Public lu_skCode As String              '[hdl_lu_skcode] [nvarchar] (15) NULL ,
        Public lu_skName As String              '[hdl_lu_skname] [nvarchar] (1000) NULL ,
        Public lu_Gubun As String               '[hdl_lu_gubun] [nvarchar] (20) NULL ,
        Public Tumor As String                  '[hdl_tumor] [nvarchar] (10) NULL ,
        Public tu_skCode As String              '[hdl_tu_skcode] [nvarchar] (15) NULL ,
        Public tu_skName As String              '[hdl_tu_skname] [nvarchar] (1000) NULL ,
        Public tu_Gubun As String               '[hdl_tu_gubun] [nvarchar] (20) NULL ,
        Public Diabetic As String               '[hdl_diabetic] [nvarchar] (10) NULL ,
        Public di_skCode As String              '[hdl_di_skcode] [nvarchar] (15) NULL ,
        Public di_skName As String              '[hdl_di_skname] [nvarchar] (1000) NULL ,
        Public di_Gubun As String               '[hdl_di_gubun] [nvarchar] (20) NULL ,
        Public Disability As String             '[hdl_disability] [nvarchar] (20) NULL ,
        Public disType As String                '[hdl_distype] [nvarchar] (100) NULL ,
        ''' <summary>
        ''' One character of disType per slot, from slot 1. Slot 0 is Nothing.
        ''' </summary>
        Public disTypes() As String
        Public Height As Double                 '[hdl_height] [double] NULL ,
        ''' <summary>
        ''' wg_Check, before_Weight and after_Weight share index n for the columns numbered n.
        ''' </summary>
        Public wg_Check(6) As String              '[hdl_1_wg_check] [nvarchar] (10) NULL ,
        Public before_Weight(6) As Double           '[hdl_1_before_weight] [double] NULL ,
        Public after_Weight(6) As Double            '[hdl_1_after_weight] [double] NULL ,
        '[hdl_2_wg_check] [nvarchar] (10) NULL ,
        '[hdl_2_before_weight] [double] NULL ,
        '[hdl_2_after_weight] [double] NULL ,
        '[hdl_3_wg_check] [nvarchar] (10) NULL ,
        '[hdl_3_before_weight] [double] NULL ,
        '[hdl_3_after_weight] [double] NULL ,
        '[hdl_4_wg_check] [nvarchar] (10) NULL ,
        '[hdl_4_before_weight] [double] NULL ,
        '[hdl_4_after_weight] [double] NULL ,
        '[hdl_5_wg_check] [nvarchar] (10) NULL ,
        '[hdl_5_before_weight] [double] NULL ,
        '[hdl_5_after_weight] [double] NULL ,
        '[hdl_6_wg_check] [nvarchar] (10) NULL ,
        '[hdl_6_before_weight] [double] NULL ,
        '[hdl_6_after_weight] [double] NULL ,
        Public Appropriate(6) As String           '[hdl_1_appropriate] [nvarchar] (10) NULL ,
        Public ap_Date(6) As String               '[hdl_1_ap_date] [nvarchar] (10) NULL ,
        Public ap_Value1(6) As Double             '[hdl_1_ap_value1] [double] NULL ,
        Public ap_Value2(6) As Double             '[hdl_1_ap_value2] [double] NULL ,
        '[hdl_2_appropriate] [nvarchar] (10) NULL ,
        '[hdl_2_ap_date] [nvarchar] (10) NULL ,
        '[hdl_2_ap_value1] [double] NULL ,
        '[hdl_2_ap_value2] [double] NULL ,
        '[hdl_3_appropriate] [nvarchar] (10) NULL ,
        '[hdl_3_ap_date] [nvarchar] (10) NULL ,
        '[hdl_3_ap_value1] [double] NULL ,
        '[hdl_3_ap_value2] [double] NULL ,
        '[hdl_4_appropriate] [nvarchar] (10) NULL ,
        '[hdl_4_ap_date] [nvarchar] (10) NULL ,
        '[hdl_4_ap_value1] [double] NULL ,
        '[hdl_4_ap_value2] [double] NULL ,
        '[hdl_5_appropriate] [nvarchar] (10) NULL ,
        '[hdl_5_ap_date] [nvarchar] (10) NULL ,
        '[hdl_5_ap_value1] [double] NULL ,
        '[hdl_5_ap_value2] [double] NULL ,
        '[hdl_6_appropriate] [nvarchar] (10) NULL ,
        '[hdl_6_ap_date] [nvarchar] (10) NULL ,
        '[hdl_6_ap_value1] [double] NULL ,
        '[hdl_6_ap_value2] [double] NULL ,
        Public Vas_1(6) As String                 '[hdl_1_vas_1] [nvarchar] (10) NULL ,
        Public Vas_1_1(6) As String               '[hdl_1_vas_1_1] [nvarchar] (10) NULL ,
        Public Vas_2(6) As String                 '[hdl_1_vas_2] [nvarchar] (10) NULL ,
        Public Vas_2_1(6) As String               '[hdl_1_vas_2_1] [nvarchar] (10) NULL ,
        Public Vas_3(6) As String                 '[hdl_1_vas_3] [nvarchar] (10) NULL ,
        Public Vas_3_1(6) As String               '[hdl_1_vas_3_1] [nvarchar] (10) NULL ,
        '[hdl_2_vas_1] [nvarchar] (10) NULL ,
        '[hdl_2_vas_1_1] [nvarchar] (10) NULL ,
        '[hdl_2_vas_2] [nvarchar] (10) NULL ,
        '[hdl_2_vas_2_1] [nvarchar] (10) NULL ,
        '[hdl_2_vas_3] [nvarchar] (10) NULL ,
        '[hdl_2_vas_3_1] [nvarchar] (10) NULL ,
        '[hdl_3_vas_1] [nvarchar] (10) NULL ,
        '[hdl_3_vas_1_1] [nvarchar] (10) NULL ,
        '[hdl_3_vas_2] [nvarchar] (10) NULL ,
        '[hdl_3_vas_2_1] [nvarchar] (10) NULL ,
        '[hdl_3_vas_3] [nvarchar] (10) NULL ,
        '[hdl_3_vas_3_1] [nvarchar] (10) NULL ,
        '[hdl_4_vas_1] [nvarchar] (10) NULL ,
        '[hdl_4_vas_1_1] [nvarchar] (10) NULL ,
        '[hdl_4_vas_2] [nvarchar] (10) NULL ,
        '[hdl_4_vas_2_1] [nvarchar] (10) NULL ,
        '[hdl_4_vas_3] [nvarchar] (10) NULL ,
        '[hdl_4_vas_3_1] [nvarchar] (10) NULL ,
        '[hdl_5_vas_1] [nvarchar] (10) NULL ,
        '[hdl_5_vas_1_1] [nvarchar] (10) NULL ,
        '[hdl_5_vas_2] [nvarchar] (10) NULL ,
        '[hdl_5_vas_2_1] [nvarchar] (10) NULL ,
        '[hdl_5_vas_3] [nvarchar] (10) NULL ,
        '[hdl_5_vas_3_1] [nvarchar] (10) NULL ,
        '[hdl_6_vas_1] [nvarchar] (10) NULL ,
        '[hdl_6_vas_1_1] [nvarchar] (10) NULL ,
        '[hdl_6_vas_2] [nvarchar] (10) NULL ,
        '[hdl_6_vas_2_1] [nvarchar] (10) NULL ,
        '[hdl_6_vas_3] [nvarchar] (10) NULL ,
        '[hdl_6_vas_3_1] [nvarchar] (10) NULL ,
        Public Hb(6) As String                    '[hdl_1_hb] [nvarchar] (10) NULL ,
        Public hb_Date(6) As String               '[hdl_1_hb_date] [nvarchar] (10) NULL ,
        Public hb_Value(6) As Double              '[hdl_1_hb_value] [double] NULL ,
        '[hdl_2_hb] [nvarchar] (10) NULL ,
        '[hdl_2_hb_date] [nvarchar] (10) NULL ,
        '[hdl_2_hb_value] [double] NULL ,
        '[hdl_3_hb] [nvarchar] (10) NULL ,
        '[hdl_3_hb_date] [nvarchar] (10) NULL ,
        '[hdl_3_hb_value] [double] NULL ,
        '[hdl_4_hb] [nvarchar] (10) NULL ,
        '[hdl_4_hb_date] [nvarchar] (10) NULL ,
        '[hdl_4_hb_value] [double] NULL ,
        '[hdl_5_hb] [nvarchar] (10) NULL ,
        '[hdl_5_hb_date] [nvarchar] (10) NULL ,
        '[hdl_5_hb_value] [double] NULL ,
        '[hdl_6_hb] [nvarchar] (10) NULL ,
        '[hdl_6_hb_date] [nvarchar] (10) NULL ,
        '[hdl_6_hb_value] [double] NULL ,
        Public Plt(6) As String                   '[hdl_1_plt] [nvarchar] (10) NULL ,
        '[hdl_2_plt] [nvarchar] (10) NULL ,
        '[hdl_3_plt] [nvarchar] (10) NULL ,
        '[hdl_4_plt] [nvarchar] (10) NULL ,
        '[hdl_5_plt] [nvarchar] (10) NULL ,
        '[hdl_6_plt] [nvarchar] (10) NULL ,
        Public Tp(6) As String                    '[hdl_1_tp] [nvarchar] (10) NULL ,
        '[hdl_2_tp] [nvarchar] (10) NULL ,
        '[hdl_3_tp] [nvarchar] (10) NULL ,
        '[hdl_4_tp] [nvarchar] (10) NULL ,
        '[hdl_5_tp] [nvarchar] (10) NULL ,
        '[hdl_6_tp] [nvarchar] (10) NULL ,
        Public Alb(6) As String                   '[hdl_1_alb] [nvarchar] (10) NULL ,
        Public alb_Value(6) As Double             '[hdl_1_alb_value] [double] NULL ,
        '[hdl_2_alb] [nvarchar] (10) NULL ,
        '[hdl_2_alb_value] [double] NULL ,
        '[hdl_3_alb] [nvarchar] (10) NULL ,
        '[hdl_3_alb_value] [double] NULL ,
        '[hdl_4_alb] [nvarchar] (10) NULL ,
        '[hdl_4_alb_value] [double] NULL ,
        '[hdl_5_alb] [nvarchar] (10) NULL ,
        '[hdl_5_alb_value] [double] NULL ,
        '[hdl_6_alb] [nvarchar] (10) NULL ,
        '[hdl_6_alb_value] [double] NULL ,
        Public Glu(6) As String                   '[hdl_1_glu] [nvarchar] (10) NULL ,
        '[hdl_2_glu] [nvarchar] (10) NULL ,
        '[hdl_3_glu] [nvarchar] (10) NULL ,
        '[hdl_4_glu] [nvarchar] (10) NULL ,
        '[hdl_5_glu] [nvarchar] (10) NULL ,
        '[hdl_6_glu] [nvarchar] (10) NULL ,
        Public Bun(6) As String                   '[hdl_1_bun] [nvarchar] (10) NULL ,
        '[hdl_2_bun] [nvarchar] (10) NULL ,
        '[hdl_3_bun] [nvarchar] (10) NULL ,
        '[hdl_4_bun] [nvarchar] (10) NULL ,
        '[hdl_5_bun] [nvarchar] (10) NULL ,
        '[hdl_6_bun] [nvarchar] (10) NULL ,
        Public Cre(6) As String                   '[hdl_1_cre] [nvarchar] (10) NULL ,
        Public cre_Value(6) As Double             '[hdl_1_cre_value] [double] NULL ,
        '[hdl_2_cre] [nvarchar] (10) NULL ,
        '[hdl_2_cre_value] [double] NULL ,
        '[hdl_3_cre] [nvarchar] (10) NULL ,
        '[hdl_3_cre_value] [double] NULL ,
        '[hdl_4_cre] [nvarchar] (10) NULL ,
        '[hdl_4_cre_value] [double] NULL ,
        '[hdl_5_cre] [nvarchar] (10) NULL ,
        '[hdl_5_cre_value] [double] NULL ,
        '[hdl_6_cre] [nvarchar] (10) NULL ,
        '[hdl_6_cre_value] [double] NULL ,
        Public Ua(6) As String                    '[hdl_1_ua] [nvarchar] (10) NULL ,
        '[hdl_2_ua] [nvarchar] (10) NULL ,
        '[hdl_3_ua] [nvarchar] (10) NULL ,
        '[hdl_4_ua] [nvarchar] (10) NULL ,
        '[hdl_5_ua] [nvarchar] (10) NULL ,
        '[hdl_6_ua] [nvarchar] (10) NULL ,
        Public Na(6) As String                    '[hdl_1_na] [nvarchar] (10) NULL ,
        '[hdl_2_na] [nvarchar] (10) NULL ,
        '[hdl_3_na] [nvarchar] (10) NULL ,
        '[hdl_4_na] [nvarchar] (10) NULL ,
        '[hdl_5_na] [nvarchar] (10) NULL ,
        '[hdl_6_na] [nvarchar] (10) NULL ,
        Public K(6) As String                     '[hdl_1_K] [nvarchar] (10) NULL ,
        '[hdl_2_k] [nvarchar] (10) NULL ,
        '[hdl_3_k] [nvarchar] (10) NULL ,
        '[hdl_4_k] [nvarchar] (10) NULL ,
        '[hdl_5_k] [nvarchar] (10) NULL ,
        '[hdl_6_k] [nvarchar] (10) NULL ,
        Public CaP(6) As String                   '[hdl_1_cap] [nvarchar] (10) NULL ,
        Public ca_Date(6) As String               '[hdl_1_ca_date] [nvarchar] (10) NULL ,
        Public p_Date(6) As String                '[hdl_1_p_date] [nvarchar] (10) NULL ,
        Public ca_Value(6) As Double              '[hdl_1_ca_value] [double] NULL ,
        Public p_Value(6) As Double               '[hdl_1_p_value] [double] NULL ,
        '[hdl_2_cap] [nvarchar] (10) NULL ,
        '[hdl_2_ca_date] [nvarchar] (10) NULL ,
        '[hdl_2_p_date] [nvarchar] (10) NULL ,
        '[hdl_2_ca_value] [double] NULL ,
        '[hdl_2_p_value] [double] NULL ,
        '[hdl_3_cap] [nvarchar] (10) NULL ,
        '[hdl_3_ca_date] [nvarchar] (10) NULL ,
        '[hdl_3_p_date] [nvarchar] (10) NULL ,
        '[hdl_3_ca_value] [double] NULL ,
        '[hdl_3_p_value] [double] NULL ,
        '[hdl_4_cap] [nvarchar] (10) NULL ,
        '[hdl_4_ca_date] [nvarchar] (10) NULL ,
        '[hdl_4_p_date] [nvarchar] (10) NULL ,
        '[hdl_4_ca_value] [double] NULL ,
        '[hdl_4_p_value] [double] NULL ,
        '[hdl_5_cap] [nvarchar] (10) NULL ,
        '[hdl_5_ca_date] [nvarchar] (10) NULL ,
        '[hdl_5_p_date] [nvarchar] (10) NULL ,
        '[hdl_5_ca_value] [double] NULL ,
        '[hdl_5_p_value] [double] NULL ,
        '[hdl_6_cap] [nvarchar] (10) NULL ,
        '[hdl_6_ca_date] [nvarchar] (10) NULL ,
        '[hdl_6_p_date] [nvarchar] (10) NULL ,
        '[hdl_6_ca_value] [double] NULL ,
        '[hdl_6_p_value] [double] NULL ,
        Public Tibc(6) As String                  '[hdl_1_tibc] [nvarchar] (10) NULL ,
        '[hdl_2_tibc] [nvarchar] (10) NULL ,
        '[hdl_3_tibc] [nvarchar] (10) NULL ,
        '[hdl_4_tibc] [nvarchar] (10) NULL ,
        '[hdl_5_tibc] [nvarchar] (10) NULL ,
        '[hdl_6_tibc] [nvarchar] (10) NULL ,
        Public Fe(6) As String                    '[hdl_1_fe] [nvarchar] (10) NULL ,
        '[hdl_2_fe] [nvarchar] (10) NULL ,
        '[hdl_3_fe] [nvarchar] (10) NULL ,
        '[hdl_4_fe] [nvarchar] (10) NULL ,
        '[hdl_5_fe] [nvarchar] (10) NULL ,
        '[hdl_6_fe] [nvarchar] (10) NULL ,
        Public Ferritin(6) As String              '[hdl_1_ferritin] [nvarchar] (10) NULL ,
        '[hdl_2_ferritin] [nvarchar] (10) NULL ,
        '[hdl_3_ferritin] [nvarchar] (10) NULL ,
        '[hdl_4_ferritin] [nvarchar] (10) NULL ,
        '[hdl_5_ferritin] [nvarchar] (10) NULL ,
        '[hdl_6_ferritin] [nvarchar] (10) NULL ,
        Public Pth(6) As String                   '[hdl_1_pth] [nvarchar] (10) NULL ,
        '[hdl_2_pth] [nvarchar] (10) NULL ,
        '[hdl_3_pth] [nvarchar] (10) NULL ,
        '[hdl_4_pth] [nvarchar] (10) NULL ,
        '[hdl_5_pth] [nvarchar] (10) NULL ,
        '[hdl_6_pth] [nvarchar] (10) NULL ,
        Public HbA1c(6) As String                 '[hdl_1_hba1c] [nvarchar] (10) NULL ,
        '[hdl_2_hba1c] [nvarchar] (10) NULL ,
        '[hdl_3_hba1c] [nvarchar] (10) NULL ,
        '[hdl_4_hba1c] [nvarchar] (10) NULL ,
        '[hdl_5_hba1c] [nvarchar] (10) NULL ,
        '[hdl_6_hba1c] [nvarchar] (10) NULL ,
        Public ChestPA(6) As String               '[hdl_1_chestpa] [nvarchar] (10) NULL ,
        '[hdl_2_chestpa] [nvarchar] (10) NULL ,
        '[hdl_3_chestpa] [nvarchar] (10) NULL ,
        '[hdl_4_chestpa] [nvarchar] (10) NULL ,
        '[hdl_5_chestpa] [nvarchar] (10) NULL ,
        '[hdl_6_chestpa] [nvarchar] (10) NULL ,
        Public HBsAg As String                  '[hdl_hbsag] [nvarchar] (10) NULL ,
        Public hbsag_Month As String            '[hdl_hbsag_month] [varchar] (255) NULL ,
        ''' <summary>
        ''' One character of hbsag_Month per slot, from slot 1. It is rebuilt on read and not saved.
        ''' </summary>
        Public hbsag_Months() As String
        Public HBsAb As String                  '[hdl_hbsab] [nvarchar] (10) NULL ,
        Public hbsab_Month As String            '[hdl_hbsab_month] [varchar] (255) NULL ,
        Public hbsab_Months() As String
        Public HCVAb As String                  '[hdl_hcvab] [nvarchar] (10) NULL ,
        Public hcvab_Month As String            '[hdl_hcvab_month] [varchar] (255) NULL ,
        Public hcvab_Months() As String
        Public EKG As String                    '[hdl_ekg] [nvarchar] (10) NULL ,
        Public ekg_Month As String              '[hdl_ekg_month] [varchar] (255) NULL ,
        Public ekg_Months() As String
        Public HDrug(6) As String                 '[hdl_1_hdrug] [nvarchar] (10) NULL ,
        Public hdrug_Date(6) As String            '[hdl_1_hdrug_date] [nvarchar] (10) NULL ,
        '[hdl_2_hdrug] [nvarchar] (10) NULL ,
        '[hdl_2_hdrug_date] [nvarchar] (10) NULL ,
        '[hdl_3_hdrug] [nvarchar] (10) NULL ,
        '[hdl_3_hdrug_date] [nvarchar] (10) NULL ,
        '[hdl_4_hdrug] [nvarchar] (10) NULL ,
        '[hdl_4_hdrug_date] [nvarchar] (10) NULL ,
        '[hdl_5_hdrug] [nvarchar] (10) NULL ,
        '[hdl_5_hdrug_date] [nvarchar] (10) NULL ,
        '[hdl_6_hdrug] [nvarchar] (10) NULL ,
        '[hdl_6_hdrug_date] [nvarchar] (10) NULL ,
        Public Counts As Long                   '[hdl_count] [int] NULL ,
        Public lab_Satisfy As Double               '[hdl_lab_satisfy] [float] NULL ,
        Public ap_Satisfy As String             '[hdl_ap_satisfy] [nvarchar] (10) NULL ,
        Public cap_Satisfy As String            '[hdl_cap_satisfy] [varchar] (10) NULL ,
        Public lab_Implement As String          '[hdl_lab_implement] [varchar] (10) NULL ,
        Public hb_Satisfy As String             '[hdl_hb_satisfy] [varchar] (10) NULL ,
        Public hdrug_Satisfy As String          '[hdl_hdrug_satisfy] [varchar] (10) NULL ,
        Public Etc1 As String                   '[hdl_etc1] [varchar] (255) NULL ,
        Public Etc2 As String                   '[hdl_etc2] [varchar] (255) NULL ,
        Public Etc3 As String                   '[hdl_etc3] [varchar] (255) NULL ,
        Public Etc4 As String                   '[hdl_etc4] [varchar] (255) NULL ,
        Public Etc5 As String                 '[hdl_etc5] [varchar] (255) NULL
    End Class

    ''' <summary>
    ''' One lab item with its two dated readings. Every field is text, including dates and numbers,
    ''' and LrRecordClear resets them all to "".
    ''' </summary>
    Class LabResultRecord
        Public labCode As String        'LA5204
        Public labName As String        '혈색소(Hb)
        Public ysCode As String         'hbyang
        Public Chk As String            '학습
        Public Ymd As String            '210101
        Public Values As String         '13.2
        Public Ymd2 As String           '210106
        Public Chk2 As String           '학습
        Public Values2 As String        '13.5
        Public reultValue As String     '13.2 or 113/55 or ""
    End Class
#End If

    ''' <summary>
    ''' Returns "" for Nothing, so every unset string field is stored as empty text and never as SQL
    ''' NULL. Other text goes through MySqlHelper.EscapeString, so quotes and backslashes inside a
    ''' value stay inside the surrounding '...' literal. The result carries no quotes of its own,
    ''' and every caller wraps it in single quotes.
    ''' </summary>
    Private Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Reads one record by hdl_auto, skipping rows whose hdl_dc is '1'. In SQL, "hdl_dc &lt;&gt;
    ''' '1'" is not true when hdl_dc is NULL, so such rows are skipped too. With no match it returns
    ''' a fresh record, not Nothing: Auto is 0, the strings are Nothing and the split arrays are
    ''' Nothing. Callers must test Auto.
    ''' </summary>
    Public Function hdlReadFromAuto(hdlAuto As Double) As HemoDialysisListRecord

        Dim sql As String
        Dim rtnRec As New HemoDialysisListRecord
        ' hdlAuto goes into the SQL through String.Format. A whole-number Double such as 1234
        ' prints as "1234".
        sql = String.Format(" SELECT * FROM hemodialysislist 
    WHERE hdl_auto = {0} 
     And hdl_dc <> '1' ", hdlAuto)
        Using rs = pelnodexModCommon.modCommon.My_Reader(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
            ' Only the first returned row is used, and the reader is closed when the Using block
            ' ends.
            If rs.Read = True Then
                rtnRec = hdlReadFromRs(rs)
            End If
        End Using

        Return rtnRec
    End Function

    ''' <summary>
    ''' Builds a record from the row the reader currently points at, so the caller must already have
    ''' called Read and got True. String columns pass through &amp; "" and Trim: a NULL becomes ""
    ''' and outer spaces are dropped. Numeric columns are converted from Object implicitly with no
    ''' DBNull check, so a NULL in any of them throws InvalidCastException and no record is
    ''' returned.
    ''' </summary>
    Public Function hdlReadFromRs(dr As System.Data.IDataReader) As HemoDialysisListRecord
        Dim hdlR As New HemoDialysisListRecord
        ' hdl_auto is one of the numeric columns without a DBNull check. A NULL here throws before
        ' any other field is filled.
        hdlR.Auto = dr.Item("hdl_auto")                   '[hdl_auto] [double] NULL ,
        hdlR.Saup = Trim(dr.Item("hdl_saup") & "")             '[hdl_saup] [nvarchar] (10) NULL ,
        hdlR.Year = Trim(dr.Item("hdl_year") & "")             '[hdl_year] [nvarchar] (10) NULL ,
        hdlR.Weibgu = Trim(dr.Item("hdl_weibgu") & "")             '[hdl_weibgu] [nvarchar] (10) NULL ,
        hdlR.Chart = Trim(dr.Item("hdl_chart") & "")             '[hdl_chart] [nvarchar] (20) NULL ,
        hdlR.Jinchal = Trim(dr.Item("hdl_jinchal") & "")             '[hdl_jinchal] [nvarchar] (10) NULL ,
        hdlR.docName = Trim(dr.Item("hdl_docname") & "")             '[hdl_docname] [nvarchar] (800) NULL ,
        hdlR.docMeonheo = Trim(dr.Item("hdl_docmeonheo") & "")             '[hdl_docmeonheo] [nvarchar] (10) NULL ,
        hdlR.Suname = Trim(dr.Item("hdl_suname") & "")             '[hdl_suname] [nvarchar] (10) NULL ,
        hdlR.Sex = Trim(dr.Item("hdl_sex") & "")              '[hdl_sex] [nvarchar] (10) NULL ,
        hdlR.birthDay = Trim(dr.Item("hdl_birthday") & "")    '[hdl_birthday] [nvarchar] (10) NULL ,
        hdlR.Ibymd = Trim(dr.Item("hdl_ibymd") & "")               '[hdl_ibymd] [nvarchar] (10) NULL ,
        hdlR.skCode = Trim(dr.Item("hdl_skcode") & "")               '[hdl_skcode] [nvarchar] (15) NULL ,
        ' Split on vbTab turns "A" & vbTab & "B" into {"A", "B"}. An empty skCode gives a
        ' one-element array holding "", never a zero-length array. Saving writes only skCode, so
        ' changes made to skCodes alone are lost unless they are joined back into skCode first.
        hdlR.skCodes = Split(hdlR.skCode, vbTab)
        hdlR.skName = Trim(dr.Item("hdl_skname") & "")             '[hdl_skname] [nvarchar] (2000) NULL ,
        ' skNames is split on its own, apart from skCodes. The two arrays line up element for
        ' element only when both strings hold the same number of tabs.
        hdlR.skNames = Split(hdlR.skName, vbTab)
        hdlR.hosGubun = Trim(dr.Item("hdl_hosgubun") & "")             '[hdl_hosgubun] [nvarchar] (10) NULL ,
        hdlR.Status = Trim(dr.Item("hdl_status") & "")                   '[hdl_status] [nvarchar] (10) NULL ,
        ' Each numbered column hdl_N_... is read into array index N, for N from 1 to 6. Index 0 of
        ' these arrays is never read or written and stays at its default.
        hdlR.Gubun(1) = Trim(dr.Item("hdl_1_gubun") & "")                 '[hdl_1_gubun] [nvarchar] (20) NULL ,
        hdlR.Gubun(2) = Trim(dr.Item("hdl_2_gubun") & "")           '[hdl_2_gubun] [nvarchar] (20) NULL ,
        hdlR.Gubun(3) = Trim(dr.Item("hdl_3_gubun") & "")            '[hdl_3_gubun] [nvarchar] (20) NULL ,
        hdlR.Gubun(4) = Trim(dr.Item("hdl_4_gubun") & "")           '[hdl_4_gubun] [nvarchar] (20) NULL ,
        hdlR.Gubun(5) = Trim(dr.Item("hdl_5_gubun") & "")           '[hdl_5_gubun] [nvarchar] (20) NULL ,
        hdlR.Gubun(6) = Trim(dr.Item("hdl_6_gubun") & "")           '[hdl_6_gubun] [nvarchar] (20) NULL ,
        ' These int columns go into Integer slots with no DBNull check, so a NULL count throws
        ' InvalidCastException.
        hdlR.Count(1) = dr.Item("hdl_1_count")                    '[hdl_1_count] [int] NULL ,
        hdlR.Count(2) = dr.Item("hdl_2_count")                    '[hdl_2_count] [int] NULL ,
        hdlR.Count(3) = dr.Item("hdl_3_count")                    '[hdl_3_count] [int] NULL ,
        hdlR.Count(4) = dr.Item("hdl_4_count")                    '[hdl_4_count] [int] NULL ,
        hdlR.Count(5) = dr.Item("hdl_5_count")                    '[hdl_5_count] [int] NULL ,
        hdlR.Count(6) = dr.Item("hdl_6_count")                    '[hdl_6_count] [int] NULL ,
        hdlR.First1 = Trim(dr.Item("hdl_first1") & "")             '[hdl_first1] [nvarchar] (10) NULL ,
        hdlR.Firstymd1 = Trim(dr.Item("hdl_firstymd1") & "")             '[hdl_firstymd1] [nvarchar] (10) NULL ,
        hdlR.First2 = Trim(dr.Item("hdl_first2") & "")             '[hdl_first2] [nvarchar] (10) NULL ,
        hdlR.Firstymd2 = Trim(dr.Item("hdl_firstymd2") & "")             '[hdl_firstymd2] [nvarchar] (10) NULL ,
        hdlR.Cause = Trim(dr.Item("hdl_cause") & "")               '[hdl_cause] [nvarchar] (1000) NULL ,
        hdlR.Heart = Trim(dr.Item("hdl_heart") & "")               '[hdl_heart] [nvarchar] (10) NULL ,
        hdlR.he_skCode = Trim(dr.Item("hdl_he_skcode") & "")             '[hdl_he_skcode] [nvarchar] (15) NULL ,
        hdlR.he_skName = Trim(dr.Item("hdl_he_skname") & "")             '[hdl_he_skname] [nvarchar] (1000) NULL ,
        hdlR.he_Gubun(1) = Trim(dr.Item("hdl_he_gubun1") & "")               '[hdl_he_gubun1] [nvarchar] (20) NULL ,
        hdlR.he_Gubun(2) = Trim(dr.Item("hdl_he_gubun2") & "")              '[hdl_he_gubun2] [nvarchar] (20) NULL ,
        hdlR.he_Gubun(3) = Trim(dr.Item("hdl_he_gubun3") & "")              '[hdl_he_gubun3] [nvarchar] (20) NULL ,
        hdlR.he_Gubun(4) = Trim(dr.Item("hdl_he_gubun4") & "")              '[hdl_he_gubun4] [nvarchar] (20) NULL ,
        hdlR.Brain = Trim(dr.Item("hdl_brain") & "")               '[hdl_brain] [nvarchar] (10) NULL ,
        hdlR.br_skCode = Trim(dr.Item("hdl_br_skcode") & "")             '[hdl_br_skcode] [nvarchar] (15) NULL ,
        hdlR.br_skName = Trim(dr.Item("hdl_br_skname") & "")             '[hdl_br_skname] [nvarchar] (1000) NULL ,
        hdlR.br_Gubun = Trim(dr.Item("hdl_br_gubun") & "")              '[hdl_br_gubun] [nvarchar] (20) NULL ,
        hdlR.Liver = Trim(dr.Item("hdl_liver") & "")               '[hdl_liver] [nvarchar] (10) NULL ,
        hdlR.li_skCode = Trim(dr.Item("hdl_li_skcode") & "")             '[hdl_li_skcode] [nvarchar] (15) NULL ,
        hdlR.li_skName = Trim(dr.Item("hdl_li_skname") & "")             '[hdl_li_skname] [nvarchar] (1000) NULL ,
        hdlR.li_Gubun = Trim(dr.Item("hdl_li_gubun") & "")              '[hdl_li_gubun] [nvarchar] (20) NULL ,
        hdlR.Stomach = Trim(dr.Item("hdl_stomach") & "")             '[hdl_stomach] [nvarchar] (10) NULL ,
        hdlR.st_skCode = Trim(dr.Item("hdl_st_skcode") & "")           '[hdl_st_skcode] [nvarchar] (15) NULL ,
        hdlR.st_skName = Trim(dr.Item("hdl_st_skname") & "")           '[hdl_st_skname] [nvarchar] (1000) NULL ,
        hdlR.st_Gubun = Trim(dr.Item("hdl_st_gubun") & "")           '[hdl_st_gubun] [nvarchar] (20) NULL ,
        hdlR.Lungs = Trim(dr.Item("hdl_lungs") & "")                 '[hdl_lungs] [nvarchar] (10) NULL ,
        hdlR.lu_skCode = Trim(dr.Item("hdl_lu_skcode") & "")           '[hdl_lu_skcode] [nvarchar] (15) NULL ,
        hdlR.lu_skName = Trim(dr.Item("hdl_lu_skname") & "")           '[hdl_lu_skname] [nvarchar] (1000) NULL ,
        hdlR.lu_Gubun = Trim(dr.Item("hdl_lu_gubun") & "")                '[hdl_lu_gubun] [nvarchar] (20) NULL ,
        hdlR.Tumor = Trim(dr.Item("hdl_tumor") & "")               '[hdl_tumor] [nvarchar] (10) NULL ,
        hdlR.tu_skCode = Trim(dr.Item("hdl_tu_skcode") & "")             '[hdl_tu_skcode] [nvarchar] (15) NULL ,
        hdlR.tu_skName = Trim(dr.Item("hdl_tu_skname") & "")             '[hdl_tu_skname] [nvarchar] (1000) NULL ,
        hdlR.tu_Gubun = Trim(dr.Item("hdl_tu_gubun") & "")              '[hdl_tu_gubun] [nvarchar] (20) NULL ,
        hdlR.Diabetic = Trim(dr.Item("hdl_diabetic") & "")               '[hdl_diabetic] [nvarchar] (10) NULL ,
        hdlR.di_skCode = Trim(dr.Item("hdl_di_skcode") & "")             '[hdl_di_skcode] [nvarchar] (15) NULL ,
        hdlR.di_skName = Trim(dr.Item("hdl_di_skname") & "")             '[hdl_di_skname] [nvarchar] (1000) NULL ,
        hdlR.di_Gubun = Trim(dr.Item("hdl_di_gubun") & "")              '[hdl_di_gubun] [nvarchar] (20) NULL ,
        hdlR.Disability = Trim(dr.Item("hdl_disability") & "")             '[hdl_disability] [nvarchar] (20) NULL ,
        hdlR.disType = Trim(dr.Item("hdl_distype") & "")             '[hdl_distype] [nvarchar] (100) NULL ,
        ' Gives one character per slot, starting at slot 1. For example, "135" becomes {Nothing,
        ' "1", "3", "5"}. Saving writes disType, not disTypes, so edits belong in the string.
        hdlR.disTypes = stringToArray(hdlR.disType)
        ' Height has no DBNull check either, so a NULL height throws.
        hdlR.Height = dr.Item("hdl_height")                       '[hdl_height] [double] NULL ,
        ' For each number n, wg_Check(n), before_Weight(n) and after_Weight(n) come from the
        ' columns numbered n. The weights have no DBNull check.
        hdlR.wg_Check(1) = Trim(dr.Item("hdl_1_wg_check") & "")          '[hdl_1_wg_check] [nvarchar] (10) NULL ,
        hdlR.before_Weight(1) = dr.Item("hdl_1_before_weight")     '[hdl_1_before_weight] [double] NULL ,
        hdlR.after_Weight(1) = dr.Item("hdl_1_after_weight")       '[hdl_1_after_weight] [double] NULL ,
        hdlR.wg_Check(2) = Trim(dr.Item("hdl_2_wg_check") & "")          '[hdl_2_wg_check] [nvarchar] (10) NULL ,
        hdlR.before_Weight(2) = dr.Item("hdl_2_before_weight")     '[hdl_2_before_weight] [double] NULL ,
        hdlR.after_Weight(2) = dr.Item("hdl_2_after_weight")       '[hdl_2_after_weight] [double] NULL ,
        hdlR.wg_Check(3) = Trim(dr.Item("hdl_3_wg_check") & "")          '[hdl_3_wg_check] [nvarchar] (10) NULL ,
        hdlR.before_Weight(3) = dr.Item("hdl_3_before_weight")     '[hdl_3_before_weight] [double] NULL ,
        hdlR.after_Weight(3) = dr.Item("hdl_3_after_weight")       '[hdl_3_after_weight] [double] NULL ,
        hdlR.wg_Check(4) = Trim(dr.Item("hdl_4_wg_check") & "")          '[hdl_4_wg_check] [nvarchar] (10) NULL ,
        hdlR.before_Weight(4) = dr.Item("hdl_4_before_weight")     '[hdl_4_before_weight] [double] NULL ,
        hdlR.after_Weight(4) = dr.Item("hdl_4_after_weight")       '[hdl_4_after_weight] [double] NULL ,
        hdlR.wg_Check(5) = Trim(dr.Item("hdl_5_wg_check") & "")          '[hdl_5_wg_check] [nvarchar] (10) NULL ,
        hdlR.before_Weight(5) = dr.Item("hdl_5_before_weight")     '[hdl_5_before_weight] [double] NULL ,
        hdlR.after_Weight(5) = dr.Item("hdl_5_after_weight")       '[hdl_5_after_weight] [double] NULL ,
        hdlR.wg_Check(6) = Trim(dr.Item("hdl_6_wg_check") & "")          '[hdl_6_wg_check] [nvarchar] (10) NULL ,
        hdlR.before_Weight(6) = dr.Item("hdl_6_before_weight")     '[hdl_6_before_weight] [double] NULL ,
        hdlR.after_Weight(6) = dr.Item("hdl_6_after_weight")       '[hdl_6_after_weight] [double] NULL ,
        ' Appropriate(n), ap_Date(n), ap_Value1(n) and ap_Value2(n) belong to the same numbered
        ' set n. The two value columns are numeric and throw on NULL.
        hdlR.Appropriate(1) = Trim(dr.Item("hdl_1_appropriate") & "")    '[hdl_1_appropriate] [nvarchar] (10) NULL ,
        hdlR.ap_Date(1) = Trim(dr.Item("hdl_1_ap_date") & "")            '[hdl_1_ap_date] [nvarchar] (10) NULL ,
        hdlR.ap_Value1(1) = dr.Item("hdl_1_ap_value1")             '[hdl_1_ap_value1] [double] NULL ,
        hdlR.ap_Value2(1) = dr.Item("hdl_1_ap_value2")             '[hdl_1_ap_value2] [double] NULL ,
        hdlR.Appropriate(2) = Trim(dr.Item("hdl_2_appropriate") & "")    '[hdl_2_appropriate] [nvarchar] (10) NULL ,
        hdlR.ap_Date(2) = Trim(dr.Item("hdl_2_ap_date") & "")            '[hdl_2_ap_date] [nvarchar] (10) NULL ,
        hdlR.ap_Value1(2) = dr.Item("hdl_2_ap_value1")             '[hdl_2_ap_value1] [double] NULL ,
        hdlR.ap_Value2(2) = dr.Item("hdl_2_ap_value2")             '[hdl_2_ap_value2] [double] NULL ,
        hdlR.Appropriate(3) = Trim(dr.Item("hdl_3_appropriate") & "")    '[hdl_3_appropriate] [nvarchar] (10) NULL ,
        hdlR.ap_Date(3) = Trim(dr.Item("hdl_3_ap_date") & "")            '[hdl_3_ap_date] [nvarchar] (10) NULL ,
        hdlR.ap_Value1(3) = dr.Item("hdl_3_ap_value1")             '[hdl_3_ap_value1] [double] NULL ,
        hdlR.ap_Value2(3) = dr.Item("hdl_3_ap_value2")             '[hdl_3_ap_value2] [double] NULL ,
        hdlR.Appropriate(4) = Trim(dr.Item("hdl_4_appropriate") & "")    '[hdl_4_appropriate] [nvarchar] (10) NULL ,
        hdlR.ap_Date(4) = Trim(dr.Item("hdl_4_ap_date") & "")            '[hdl_4_ap_date] [nvarchar] (10) NULL ,
        hdlR.ap_Value1(4) = dr.Item("hdl_4_ap_value1")             '[hdl_4_ap_value1] [double] NULL ,
        hdlR.ap_Value2(4) = dr.Item("hdl_4_ap_value2")             '[hdl_4_ap_value2] [double] NULL ,
        hdlR.Appropriate(5) = Trim(dr.Item("hdl_5_appropriate") & "")    '[hdl_5_appropriate] [nvarchar] (10) NULL ,
        hdlR.ap_Date(5) = Trim(dr.Item("hdl_5_ap_date") & "")            '[hdl_5_ap_date] [nvarchar] (10) NULL ,
        hdlR.ap_Value1(5) = dr.Item("hdl_5_ap_value1")             '[hdl_5_ap_value1] [double] NULL ,
        hdlR.ap_Value2(5) = dr.Item("hdl_5_ap_value2")             '[hdl_5_ap_value2] [double] NULL ,
        hdlR.Appropriate(6) = Trim(dr.Item("hdl_6_appropriate") & "")    '[hdl_6_appropriate] [nvarchar] (10) NULL ,
        hdlR.ap_Date(6) = Trim(dr.Item("hdl_6_ap_date") & "")            '[hdl_6_ap_date] [nvarchar] (10) NULL ,
        hdlR.ap_Value1(6) = dr.Item("hdl_6_ap_value1")             '[hdl_6_ap_value1] [double] NULL ,
        hdlR.ap_Value2(6) = dr.Item("hdl_6_ap_value2")             '[hdl_6_ap_value2] [double] NULL ,
        ' The six VAS fields for set n come from the columns hdl_n_vas_...; all of them are text
        ' and default to "".
        hdlR.Vas_1(1) = Trim(dr.Item("hdl_1_vas_1") & "")    '[hdl_1_vas_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1_1(1) = Trim(dr.Item("hdl_1_vas_1_1") & "")    '[hdl_1_vas_1_1] [nvarchar] (10) NULL ,
        hdlR.Vas_2(1) = Trim(dr.Item("hdl_1_vas_2") & "")    '[hdl_1_vas_2] [nvarchar] (10) NULL ,
        hdlR.Vas_2_1(1) = Trim(dr.Item("hdl_1_vas_2_1") & "")    '[hdl_1_vas_2_1] [nvarchar] (10) NULL ,
        hdlR.Vas_3(1) = Trim(dr.Item("hdl_1_vas_3") & "")    '[hdl_1_vas_3] [nvarchar] (10) NULL ,
        hdlR.Vas_3_1(1) = Trim(dr.Item("hdl_1_vas_3_1") & "")    '[hdl_1_vas_3_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1(2) = Trim(dr.Item("hdl_2_vas_1") & "")    '[hdl_2_vas_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1_1(2) = Trim(dr.Item("hdl_2_vas_1_1") & "")    '[hdl_2_vas_1_1] [nvarchar] (10) NULL ,
        hdlR.Vas_2(2) = Trim(dr.Item("hdl_2_vas_2") & "")    '[hdl_2_vas_2] [nvarchar] (10) NULL ,
        hdlR.Vas_2_1(2) = Trim(dr.Item("hdl_2_vas_2_1") & "")    '[hdl_2_vas_2_1] [nvarchar] (10) NULL ,
        hdlR.Vas_3(2) = Trim(dr.Item("hdl_2_vas_3") & "")    '[hdl_2_vas_3] [nvarchar] (10) NULL ,
        hdlR.Vas_3_1(2) = Trim(dr.Item("hdl_2_vas_3_1") & "")    '[hdl_2_vas_3_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1(3) = Trim(dr.Item("hdl_3_vas_1") & "")    '[hdl_3_vas_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1_1(3) = Trim(dr.Item("hdl_3_vas_1_1") & "")    '[hdl_3_vas_1_1] [nvarchar] (10) NULL ,
        hdlR.Vas_2(3) = Trim(dr.Item("hdl_3_vas_2") & "")    '[hdl_3_vas_2] [nvarchar] (10) NULL ,
        hdlR.Vas_2_1(3) = Trim(dr.Item("hdl_3_vas_2_1") & "")    '[hdl_3_vas_2_1] [nvarchar] (10) NULL ,
        hdlR.Vas_3(3) = Trim(dr.Item("hdl_3_vas_3") & "")    '[hdl_3_vas_3] [nvarchar] (10) NULL ,
        hdlR.Vas_3_1(3) = Trim(dr.Item("hdl_3_vas_3_1") & "")    '[hdl_3_vas_3_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1(4) = Trim(dr.Item("hdl_4_vas_1") & "")    '[hdl_4_vas_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1_1(4) = Trim(dr.Item("hdl_4_vas_1_1") & "")    '[hdl_4_vas_1_1] [nvarchar] (10) NULL ,
        hdlR.Vas_2(4) = Trim(dr.Item("hdl_4_vas_2") & "")    '[hdl_4_vas_2] [nvarchar] (10) NULL ,
        hdlR.Vas_2_1(4) = Trim(dr.Item("hdl_4_vas_2_1") & "")    '[hdl_4_vas_2_1] [nvarchar] (10) NULL ,
        hdlR.Vas_3(4) = Trim(dr.Item("hdl_4_vas_3") & "")    '[hdl_4_vas_3] [nvarchar] (10) NULL ,
        hdlR.Vas_3_1(4) = Trim(dr.Item("hdl_4_vas_3_1") & "")    '[hdl_4_vas_3_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1(5) = Trim(dr.Item("hdl_5_vas_1") & "")    '[hdl_5_vas_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1_1(5) = Trim(dr.Item("hdl_5_vas_1_1") & "")    '[hdl_5_vas_1_1] [nvarchar] (10) NULL ,
        hdlR.Vas_2(5) = Trim(dr.Item("hdl_5_vas_2") & "")    '[hdl_5_vas_2] [nvarchar] (10) NULL ,
        hdlR.Vas_2_1(5) = Trim(dr.Item("hdl_5_vas_2_1") & "")    '[hdl_5_vas_2_1] [nvarchar] (10) NULL ,
        hdlR.Vas_3(5) = Trim(dr.Item("hdl_5_vas_3") & "")    '[hdl_5_vas_3] [nvarchar] (10) NULL ,
        hdlR.Vas_3_1(5) = Trim(dr.Item("hdl_5_vas_3_1") & "")    '[hdl_5_vas_3_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1(6) = Trim(dr.Item("hdl_6_vas_1") & "")    '[hdl_6_vas_1] [nvarchar] (10) NULL ,
        hdlR.Vas_1_1(6) = Trim(dr.Item("hdl_6_vas_1_1") & "")    '[hdl_6_vas_1_1] [nvarchar] (10) NULL ,
        hdlR.Vas_2(6) = Trim(dr.Item("hdl_6_vas_2") & "")    '[hdl_6_vas_2] [nvarchar] (10) NULL ,
        hdlR.Vas_2_1(6) = Trim(dr.Item("hdl_6_vas_2_1") & "")    '[hdl_6_vas_2_1] [nvarchar] (10) NULL ,
        hdlR.Vas_3(6) = Trim(dr.Item("hdl_6_vas_3") & "")    '[hdl_6_vas_3] [nvarchar] (10) NULL ,
        hdlR.Vas_3_1(6) = Trim(dr.Item("hdl_6_vas_3_1") & "")    '[hdl_6_vas_3_1] [nvarchar] (10) NULL ,
        ' hb_Value(n) is numeric and throws on NULL. Hb(n) and hb_Date(n) are text and become ""
        ' on NULL.
        hdlR.Hb(1) = Trim(dr.Item("hdl_1_hb") & "")                  '[hdl_1_hb] [nvarchar] (10) NULL ,
        hdlR.hb_Date(1) = Trim(dr.Item("hdl_1_hb_date") & "")          '[hdl_1_hb_date] [nvarchar] (10) NULL ,
        hdlR.hb_Value(1) = dr.Item("hdl_1_hb_value")            '[hdl_1_hb_value] [double] NULL ,
        hdlR.Hb(2) = Trim(dr.Item("hdl_2_hb") & "")            '[hdl_2_hb] [nvarchar] (10) NULL ,
        hdlR.hb_Date(2) = Trim(dr.Item("hdl_2_hb_date") & "")          '[hdl_2_hb_date] [nvarchar] (10) NULL ,
        hdlR.hb_Value(2) = dr.Item("hdl_2_hb_value")            '[hdl_2_hb_value] [double] NULL ,
        hdlR.Hb(3) = Trim(dr.Item("hdl_3_hb") & "")            '[hdl_3_hb] [nvarchar] (10) NULL ,
        hdlR.hb_Date(3) = Trim(dr.Item("hdl_3_hb_date") & "")          '[hdl_3_hb_date] [nvarchar] (10) NULL ,
        hdlR.hb_Value(3) = dr.Item("hdl_3_hb_value")            '[hdl_3_hb_value] [double] NULL ,
        hdlR.Hb(4) = Trim(dr.Item("hdl_4_hb") & "")            '[hdl_4_hb] [nvarchar] (10) NULL ,
        hdlR.hb_Date(4) = Trim(dr.Item("hdl_4_hb_date") & "")          '[hdl_4_hb_date] [nvarchar] (10) NULL ,
        hdlR.hb_Value(4) = dr.Item("hdl_4_hb_value")            '[hdl_4_hb_value] [double] NULL ,
        hdlR.Hb(5) = Trim(dr.Item("hdl_5_hb") & "")            '[hdl_5_hb] [nvarchar] (10) NULL ,
        hdlR.hb_Date(5) = Trim(dr.Item("hdl_5_hb_date") & "")          '[hdl_5_hb_date] [nvarchar] (10) NULL ,
        hdlR.hb_Value(5) = dr.Item("hdl_5_hb_value")            '[hdl_5_hb_value] [double] NULL ,
        hdlR.Hb(6) = Trim(dr.Item("hdl_6_hb") & "")            '[hdl_6_hb] [nvarchar] (10) NULL ,
        hdlR.hb_Date(6) = Trim(dr.Item("hdl_6_hb_date") & "")          '[hdl_6_hb_date] [nvarchar] (10) NULL ,
        hdlR.hb_Value(6) = dr.Item("hdl_6_hb_value")            '[hdl_6_hb_value] [double] NULL ,
        hdlR.Plt(1) = Trim(dr.Item("hdl_1_plt") & "")             '[hdl_1_plt] [nvarchar] (10) NULL ,
        hdlR.Plt(2) = Trim(dr.Item("hdl_2_plt") & "")             '[hdl_2_plt] [nvarchar] (10) NULL ,
        hdlR.Plt(3) = Trim(dr.Item("hdl_3_plt") & "")             '[hdl_3_plt] [nvarchar] (10) NULL ,
        hdlR.Plt(4) = Trim(dr.Item("hdl_4_plt") & "")             '[hdl_4_plt] [nvarchar] (10) NULL ,
        hdlR.Plt(5) = Trim(dr.Item("hdl_5_plt") & "")             '[hdl_5_plt] [nvarchar] (10) NULL ,
        hdlR.Plt(6) = Trim(dr.Item("hdl_6_plt") & "")             '[hdl_6_plt] [nvarchar] (10) NULL ,
        hdlR.Tp(1) = Trim(dr.Item("hdl_1_tp") & "")              '[hdl_1_tp] [nvarchar] (10) NULL ,
        hdlR.Tp(2) = Trim(dr.Item("hdl_2_tp") & "")              '[hdl_2_tp] [nvarchar] (10) NULL ,
        hdlR.Tp(3) = Trim(dr.Item("hdl_3_tp") & "")              '[hdl_3_tp] [nvarchar] (10) NULL ,
        hdlR.Tp(4) = Trim(dr.Item("hdl_4_tp") & "")             '[hdl_4_tp] [nvarchar] (10) NULL ,
        hdlR.Tp(5) = Trim(dr.Item("hdl_5_tp") & "")              '[hdl_5_tp] [nvarchar] (10) NULL ,
        hdlR.Tp(6) = Trim(dr.Item("hdl_6_tp") & "")               '[hdl_6_tp] [nvarchar] (10) NULL ,
        ' alb_Value(n) is numeric and read without a DBNull check; Alb(n) is text.
        hdlR.Alb(1) = Trim(dr.Item("hdl_1_alb") & "")             '[hdl_1_alb] [nvarchar] (10) NULL ,
        hdlR.alb_Value(1) = dr.Item("hdl_1_alb_value")            '[hdl_1_alb_value] [double] NULL ,
        hdlR.Alb(2) = Trim(dr.Item("hdl_2_alb") & "")             '[hdl_2_alb] [nvarchar] (10) NULL ,
        hdlR.alb_Value(2) = dr.Item("hdl_2_alb_value")            '[hdl_2_alb_value] [double] NULL ,
        hdlR.Alb(3) = Trim(dr.Item("hdl_3_alb") & "")             '[hdl_3_alb] [nvarchar] (10) NULL ,
        hdlR.alb_Value(3) = dr.Item("hdl_3_alb_value")            '[hdl_3_alb_value] [double] NULL ,
        hdlR.Alb(4) = Trim(dr.Item("hdl_4_alb") & "")             '[hdl_4_alb] [nvarchar] (10) NULL ,
        hdlR.alb_Value(4) = dr.Item("hdl_4_alb_value")            '[hdl_4_alb_value] [double] NULL ,
        hdlR.Alb(5) = Trim(dr.Item("hdl_5_alb") & "")             '[hdl_5_alb] [nvarchar] (10) NULL ,
        hdlR.alb_Value(5) = dr.Item("hdl_5_alb_value")            '[hdl_5_alb_value] [double] NULL ,
        hdlR.Alb(6) = Trim(dr.Item("hdl_6_alb") & "")             '[hdl_6_alb] [nvarchar] (10) NULL ,
        hdlR.alb_Value(6) = dr.Item("hdl_6_alb_value")            '[hdl_6_alb_value] [double] NULL ,
        hdlR.Glu(1) = Trim(dr.Item("hdl_1_glu") & "")           '[hdl_1_glu] [nvarchar] (10) NULL ,
        hdlR.Glu(2) = Trim(dr.Item("hdl_2_glu") & "")           '[hdl_2_glu] [nvarchar] (10) NULL ,
        hdlR.Glu(3) = Trim(dr.Item("hdl_3_glu") & "")           '[hdl_3_glu] [nvarchar] (10) NULL ,
        hdlR.Glu(4) = Trim(dr.Item("hdl_4_glu") & "")           '[hdl_4_glu] [nvarchar] (10) NULL ,
        hdlR.Glu(5) = Trim(dr.Item("hdl_5_glu") & "")           '[hdl_5_glu] [nvarchar] (10) NULL ,
        hdlR.Glu(6) = Trim(dr.Item("hdl_6_glu") & "")           '[hdl_6_glu] [nvarchar] (10) NULL ,
        hdlR.Bun(1) = Trim(dr.Item("hdl_1_bun") & "")           '[hdl_1_bun] [nvarchar] (10) NULL ,
        hdlR.Bun(2) = Trim(dr.Item("hdl_2_bun") & "")           '[hdl_2_bun] [nvarchar] (10) NULL ,
        hdlR.Bun(3) = Trim(dr.Item("hdl_3_bun") & "")           '[hdl_3_bun] [nvarchar] (10) NULL ,
        hdlR.Bun(4) = Trim(dr.Item("hdl_4_bun") & "")           '[hdl_4_bun] [nvarchar] (10) NULL ,
        hdlR.Bun(5) = Trim(dr.Item("hdl_5_bun") & "")           '[hdl_5_bun] [nvarchar] (10) NULL ,
        hdlR.Bun(6) = Trim(dr.Item("hdl_6_bun") & "")           '[hdl_6_bun] [nvarchar] (10) NULL ,
        ' cre_Value(n) is numeric and read without a DBNull check; Cre(n) is text.
        hdlR.Cre(1) = Trim(dr.Item("hdl_1_cre") & "")            '[hdl_1_cre] [nvarchar] (10) NULL ,
        hdlR.cre_Value(1) = dr.Item("hdl_1_cre_value")           '[hdl_1_cre_value] [double] NULL ,
        hdlR.Cre(2) = Trim(dr.Item("hdl_2_cre") & "")            '[hdl_2_cre] [nvarchar] (10) NULL ,
        hdlR.cre_Value(2) = dr.Item("hdl_2_cre_value")           '[hdl_2_cre_value] [double] NULL ,
        hdlR.Cre(3) = Trim(dr.Item("hdl_3_cre") & "")            '[hdl_3_cre] [nvarchar] (10) NULL ,
        hdlR.cre_Value(3) = dr.Item("hdl_3_cre_value")           '[hdl_3_cre_value] [double] NULL ,
        hdlR.Cre(4) = Trim(dr.Item("hdl_4_cre") & "")            '[hdl_4_cre] [nvarchar] (10) NULL ,
        hdlR.cre_Value(4) = dr.Item("hdl_4_cre_value")           '[hdl_4_cre_value] [double] NULL ,
        hdlR.Cre(5) = Trim(dr.Item("hdl_5_cre") & "")            '[hdl_5_cre] [nvarchar] (10) NULL ,
        hdlR.cre_Value(5) = dr.Item("hdl_5_cre_value")           '[hdl_5_cre_value] [double] NULL ,
        hdlR.Cre(6) = Trim(dr.Item("hdl_6_cre") & "")            '[hdl_6_cre] [nvarchar] (10) NULL ,
        hdlR.cre_Value(6) = dr.Item("hdl_6_cre_value")           '[hdl_6_cre_value] [double] NULL ,
        hdlR.Ua(1) = Trim(dr.Item("hdl_1_ua") & "")          '[hdl_1_ua] [nvarchar] (10) NULL ,
        hdlR.Ua(2) = Trim(dr.Item("hdl_2_ua") & "")          '[hdl_2_ua] [nvarchar] (10) NULL ,
        hdlR.Ua(3) = Trim(dr.Item("hdl_3_ua") & "")          '[hdl_3_ua] [nvarchar] (10) NULL ,
        hdlR.Ua(4) = Trim(dr.Item("hdl_4_ua") & "")          '[hdl_4_ua] [nvarchar] (10) NULL ,
        hdlR.Ua(5) = Trim(dr.Item("hdl_5_ua") & "")          '[hdl_5_ua] [nvarchar] (10) NULL ,
        hdlR.Ua(6) = Trim(dr.Item("hdl_6_ua") & "")          '[hdl_6_ua] [nvarchar] (10) NULL ,
        hdlR.Na(1) = Trim(dr.Item("hdl_1_na") & "")          '[hdl_1_na] [nvarchar] (10) NULL ,
        hdlR.Na(2) = Trim(dr.Item("hdl_2_na") & "")          '[hdl_2_na] [nvarchar] (10) NULL ,
        hdlR.Na(3) = Trim(dr.Item("hdl_3_na") & "")           '[hdl_3_na] [nvarchar] (10) NULL ,
        hdlR.Na(4) = Trim(dr.Item("hdl_4_na") & "")           '[hdl_4_na] [nvarchar] (10) NULL ,
        hdlR.Na(5) = Trim(dr.Item("hdl_5_na") & "")          '[hdl_5_na] [nvarchar] (10) NULL ,
        hdlR.Na(6) = Trim(dr.Item("hdl_6_na") & "")           '[hdl_6_na] [nvarchar] (10) NULL ,
        ' MySQL column names are not case sensitive, so "hdl_1_k" here reads the column declared
        ' as hdl_1_K.
        hdlR.K(1) = Trim(dr.Item("hdl_1_k") & "")             '[hdl_1_K] [nvarchar] (10) NULL ,
        hdlR.K(2) = Trim(dr.Item("hdl_2_k") & "")             '[hdl_2_k] [nvarchar] (10) NULL ,
        hdlR.K(3) = Trim(dr.Item("hdl_3_k") & "")            '[hdl_3_k] [nvarchar] (10) NULL ,
        hdlR.K(4) = Trim(dr.Item("hdl_4_k") & "")            '[hdl_4_k] [nvarchar] (10) NULL ,
        hdlR.K(5) = Trim(dr.Item("hdl_5_k") & "")            '[hdl_5_k] [nvarchar] (10) NULL ,
        hdlR.K(6) = Trim(dr.Item("hdl_6_k") & "")             '[hdl_6_k] [nvarchar] (10) NULL ,
        ' CaP(n) has two dates and two numeric values, one pair for ca and one for p, all under
        ' the same n. ca_Value and p_Value throw on NULL.
        hdlR.CaP(1) = Trim(dr.Item("hdl_1_cap") & "")             '[hdl_1_cap] [nvarchar] (10) NULL ,
        hdlR.ca_Date(1) = Trim(dr.Item("hdl_1_ca_date") & "")             '[hdl_1_ca_date] [nvarchar] (10) NULL ,
        hdlR.p_Date(1) = Trim(dr.Item("hdl_1_p_date") & "")             '[hdl_1_p_date] [nvarchar] (10) NULL ,
        hdlR.ca_Value(1) = dr.Item("hdl_1_ca_value")             '[hdl_1_ca_value] [double] NULL ,
        hdlR.p_Value(1) = dr.Item("hdl_1_p_value")             '[hdl_1_p_value] [double] NULL ,
        hdlR.CaP(2) = Trim(dr.Item("hdl_2_cap") & "")             '[hdl_2_cap] [nvarchar] (10) NULL ,
        hdlR.ca_Date(2) = Trim(dr.Item("hdl_2_ca_date") & "")             '[hdl_2_ca_date] [nvarchar] (10) NULL ,
        hdlR.p_Date(2) = Trim(dr.Item("hdl_2_p_date") & "")             '[hdl_2_p_date] [nvarchar] (10) NULL ,
        hdlR.ca_Value(2) = dr.Item("hdl_2_ca_value")             '[hdl_2_ca_value] [double] NULL ,
        hdlR.p_Value(2) = dr.Item("hdl_2_p_value")             '[hdl_2_p_value] [double] NULL ,
        hdlR.CaP(3) = Trim(dr.Item("hdl_3_cap") & "")             '[hdl_3_cap] [nvarchar] (10) NULL ,
        hdlR.ca_Date(3) = Trim(dr.Item("hdl_3_ca_date") & "")            '[hdl_3_ca_date] [nvarchar] (10) NULL ,
        hdlR.p_Date(3) = Trim(dr.Item("hdl_3_p_date") & "")             '[hdl_3_p_date] [nvarchar] (10) NULL ,
        hdlR.ca_Value(3) = dr.Item("hdl_3_ca_value")             '[hdl_3_ca_value] [double] NULL ,
        hdlR.p_Value(3) = dr.Item("hdl_3_p_value")             '[hdl_3_p_value] [double] NULL ,
        hdlR.CaP(4) = Trim(dr.Item("hdl_4_cap") & "")             '[hdl_4_cap] [nvarchar] (10) NULL ,
        hdlR.ca_Date(4) = Trim(dr.Item("hdl_4_ca_date") & "")             '[hdl_4_ca_date] [nvarchar] (10) NULL ,
        hdlR.p_Date(4) = Trim(dr.Item("hdl_4_p_date") & "")             '[hdl_4_p_date] [nvarchar] (10) NULL ,
        hdlR.ca_Value(4) = dr.Item("hdl_4_ca_value")             '[hdl_4_ca_value] [double] NULL ,
        hdlR.p_Value(4) = dr.Item("hdl_4_p_value")             '[hdl_4_p_value] [double] NULL ,
        hdlR.CaP(5) = Trim(dr.Item("hdl_5_cap") & "")             '[hdl_5_cap] [nvarchar] (10) NULL ,
        hdlR.ca_Date(5) = Trim(dr.Item("hdl_5_ca_date") & "")             '[hdl_5_ca_date] [nvarchar] (10) NULL ,
        hdlR.p_Date(5) = Trim(dr.Item("hdl_5_p_date") & "")              '[hdl_5_p_date] [nvarchar] (10) NULL ,
        hdlR.ca_Value(5) = dr.Item("hdl_5_ca_value")              '[hdl_5_ca_value] [double] NULL ,
        hdlR.p_Value(5) = dr.Item("hdl_5_p_value")               '[hdl_5_p_value] [double] NULL ,
        hdlR.CaP(6) = Trim(dr.Item("hdl_6_cap") & "")             '[hdl_6_cap] [nvarchar] (10) NULL ,
        hdlR.ca_Date(6) = Trim(dr.Item("hdl_6_ca_date") & "")             '[hdl_6_ca_date] [nvarchar] (10) NULL ,
        hdlR.p_Date(6) = Trim(dr.Item("hdl_6_p_date") & "")             '[hdl_6_p_date] [nvarchar] (10) NULL ,
        hdlR.ca_Value(6) = dr.Item("hdl_6_ca_value")             '[hdl_6_ca_value] [double] NULL ,
        hdlR.p_Value(6) = dr.Item("hdl_6_p_value")             '[hdl_6_p_value] [double] NULL ,
        hdlR.Tibc(1) = Trim(dr.Item("hdl_1_tibc") & "")          '[hdl_1_tibc] [nvarchar] (10) NULL ,
        hdlR.Tibc(2) = Trim(dr.Item("hdl_2_tibc") & "")            '[hdl_2_tibc] [nvarchar] (10) NULL ,
        hdlR.Tibc(3) = Trim(dr.Item("hdl_3_tibc") & "")            '[hdl_3_tibc] [nvarchar] (10) NULL ,
        hdlR.Tibc(4) = Trim(dr.Item("hdl_4_tibc") & "")            '[hdl_4_tibc] [nvarchar] (10) NULL ,
        hdlR.Tibc(5) = Trim(dr.Item("hdl_5_tibc") & "")            '[hdl_5_tibc] [nvarchar] (10) NULL ,
        hdlR.Tibc(6) = Trim(dr.Item("hdl_6_tibc") & "")            '[hdl_6_tibc] [nvarchar] (10) NULL ,
        hdlR.Fe(1) = Trim(dr.Item("hdl_1_fe") & "")                '[hdl_1_fe] [nvarchar] (10) NULL ,
        hdlR.Fe(2) = Trim(dr.Item("hdl_2_fe") & "")                '[hdl_2_fe] [nvarchar] (10) NULL ,
        hdlR.Fe(3) = Trim(dr.Item("hdl_3_fe") & "")                '[hdl_3_fe] [nvarchar] (10) NULL ,
        hdlR.Fe(4) = Trim(dr.Item("hdl_4_fe") & "")                '[hdl_4_fe] [nvarchar] (10) NULL ,
        hdlR.Fe(5) = Trim(dr.Item("hdl_5_fe") & "")                '[hdl_5_fe] [nvarchar] (10) NULL ,
        hdlR.Fe(6) = Trim(dr.Item("hdl_6_fe") & "")                '[hdl_6_fe] [nvarchar] (10) NULL ,
        hdlR.Ferritin(1) = Trim(dr.Item("hdl_1_ferritin") & "")          '[hdl_1_ferritin] [nvarchar] (10) NULL ,
        hdlR.Ferritin(2) = Trim(dr.Item("hdl_2_ferritin") & "")            '[hdl_2_ferritin] [nvarchar] (10) NULL ,
        hdlR.Ferritin(3) = Trim(dr.Item("hdl_3_ferritin") & "")            '[hdl_3_ferritin] [nvarchar] (10) NULL ,
        hdlR.Ferritin(4) = Trim(dr.Item("hdl_4_ferritin") & "")            '[hdl_4_ferritin] [nvarchar] (10) NULL ,
        hdlR.Ferritin(5) = Trim(dr.Item("hdl_5_ferritin") & "")            '[hdl_5_ferritin] [nvarchar] (10) NULL ,
        hdlR.Ferritin(6) = Trim(dr.Item("hdl_6_ferritin") & "")            '[hdl_6_ferritin] [nvarchar] (10) NULL ,
        hdlR.Pth(1) = Trim(dr.Item("hdl_1_pth") & "")              '[hdl_1_pth] [nvarchar] (10) NULL ,
        hdlR.Pth(2) = Trim(dr.Item("hdl_2_pth") & "")             '[hdl_2_pth] [nvarchar] (10) NULL ,
        hdlR.Pth(3) = Trim(dr.Item("hdl_3_pth") & "")             '[hdl_3_pth] [nvarchar] (10) NULL ,
        hdlR.Pth(4) = Trim(dr.Item("hdl_4_pth") & "")             '[hdl_4_pth] [nvarchar] (10) NULL ,
        hdlR.Pth(5) = Trim(dr.Item("hdl_5_pth") & "")             '[hdl_5_pth] [nvarchar] (10) NULL ,
        hdlR.Pth(6) = Trim(dr.Item("hdl_6_pth") & "")             '[hdl_6_pth] [nvarchar] (10) NULL ,
        hdlR.HbA1c(1) = Trim(dr.Item("hdl_1_hba1c") & "")            '[hdl_1_hba1c] [nvarchar] (10) NULL ,
        hdlR.HbA1c(2) = Trim(dr.Item("hdl_2_hba1c") & "")             '[hdl_2_hba1c] [nvarchar] (10) NULL ,
        hdlR.HbA1c(3) = Trim(dr.Item("hdl_3_hba1c") & "")             '[hdl_3_hba1c] [nvarchar] (10) NULL ,
        hdlR.HbA1c(4) = Trim(dr.Item("hdl_4_hba1c") & "")             '[hdl_4_hba1c] [nvarchar] (10) NULL ,
        hdlR.HbA1c(5) = Trim(dr.Item("hdl_5_hba1c") & "")             '[hdl_5_hba1c] [nvarchar] (10) NULL ,
        hdlR.HbA1c(6) = Trim(dr.Item("hdl_6_hba1c") & "")             '[hdl_6_hba1c] [nvarchar] (10) NULL ,
        hdlR.ChestPA(1) = Trim(dr.Item("hdl_1_chestpa") & "")           '[hdl_1_chestpa] [nvarchar] (10) NULL ,
        hdlR.ChestPA(2) = Trim(dr.Item("hdl_2_chestpa") & "")           '[hdl_2_chestpa] [nvarchar] (10) NULL ,
        hdlR.ChestPA(3) = Trim(dr.Item("hdl_3_chestpa") & "")           '[hdl_3_chestpa] [nvarchar] (10) NULL ,
        hdlR.ChestPA(4) = Trim(dr.Item("hdl_4_chestpa") & "")           '[hdl_4_chestpa] [nvarchar] (10) NULL ,
        hdlR.ChestPA(5) = Trim(dr.Item("hdl_5_chestpa") & "")           '[hdl_5_chestpa] [nvarchar] (10) NULL ,
        hdlR.ChestPA(6) = Trim(dr.Item("hdl_6_chestpa") & "")           '[hdl_6_chestpa] [nvarchar] (10) NULL ,
        ' The four serology and EKG flags are single values, not numbered sets. Each has a month
        ' string beside it.
        hdlR.HBsAg = Trim(dr.Item("hdl_hbsag") & "")              '[hdl_hbsag] [nvarchar] (10) NULL ,
        hdlR.hbsag_Month = Trim(dr.Item("hdl_hbsag_month") & "")        '[hdl_hbsag_month] [varchar] (255) NULL ,
        ' Each character becomes its own entry, so a value stored as "12" comes back as "1" and
        ' "2" in slots 1 and 2. Only hbsag_Month is saved; the array is rebuilt from it on every
        ' read.
        hdlR.hbsag_Months = stringToArray(hdlR.hbsag_Month)
        hdlR.HBsAb = Trim(dr.Item("hdl_hbsab") & "")              '[hdl_hbsab] [nvarchar] (10) NULL ,
        hdlR.hbsab_Month = Trim(dr.Item("hdl_hbsab_month") & "")        '[hdl_hbsab_month] [varchar] (255) NULL ,
        ' Same split as hbsag_Months. Slot 0 is Nothing, and an empty hbsab_Month gives a single
        ' Nothing slot.
        hdlR.hbsab_Months = stringToArray(hdlR.hbsab_Month)
        hdlR.HCVAb = Trim(dr.Item("hdl_hcvab") & "")                '[hdl_hcvab] [nvarchar] (10) NULL ,
        hdlR.hcvab_Month = Trim(dr.Item("hdl_hcvab_month") & "")      '[hdl_hcvab_month] [varchar] (255) NULL ,
        ' Same one-character split. Only hcvab_Month is written back on save.
        hdlR.hcvab_Months = stringToArray(hdlR.hcvab_Month)
        hdlR.EKG = Trim(dr.Item("hdl_ekg") & "")                 '[hdl_ekg] [nvarchar] (10) NULL ,
        hdlR.ekg_Month = Trim(dr.Item("hdl_ekg_month") & "")           '[hdl_ekg_month] [varchar] (255) NULL ,
        ' Same one-character split. Only ekg_Month is written back on save.
        hdlR.ekg_Months = stringToArray(hdlR.ekg_Month)
        ' HDrug(n) and hdrug_Date(n) are both text. A NULL in either becomes "".
        hdlR.HDrug(1) = Trim(dr.Item("hdl_1_hdrug") & "")            '[hdl_1_hdrug] [nvarchar] (10) NULL ,
        hdlR.hdrug_Date(1) = Trim(dr.Item("hdl_1_hdrug_date") & "")            '[hdl_1_hdrug_date] [nvarchar] (10) NULL ,
        hdlR.HDrug(2) = Trim(dr.Item("hdl_2_hdrug") & "")           '[hdl_2_hdrug] [nvarchar] (10) NULL ,
        hdlR.hdrug_Date(2) = Trim(dr.Item("hdl_2_hdrug_date") & "")          '[hdl_2_hdrug_date] [nvarchar] (10) NULL ,
        hdlR.HDrug(3) = Trim(dr.Item("hdl_3_hdrug") & "")            '[hdl_3_hdrug] [nvarchar] (10) NULL ,
        hdlR.hdrug_Date(3) = Trim(dr.Item("hdl_3_hdrug_date") & "")            '[hdl_3_hdrug_date] [nvarchar] (10) NULL ,
        hdlR.HDrug(4) = Trim(dr.Item("hdl_4_hdrug") & "")           '[hdl_4_hdrug] [nvarchar] (10) NULL ,
        hdlR.hdrug_Date(4) = Trim(dr.Item("hdl_4_hdrug_date") & "")            '[hdl_4_hdrug_date] [nvarchar] (10) NULL ,
        hdlR.HDrug(5) = Trim(dr.Item("hdl_5_hdrug") & "")           '[hdl_5_hdrug] [nvarchar] (10) NULL ,
        hdlR.hdrug_Date(5) = Trim(dr.Item("hdl_5_hdrug_date") & "")            '[hdl_5_hdrug_date] [nvarchar] (10) NULL ,
        hdlR.HDrug(6) = Trim(dr.Item("hdl_6_hdrug") & "")           '[hdl_6_hdrug] [nvarchar] (10) NULL ,
        hdlR.hdrug_Date(6) = Trim(dr.Item("hdl_6_hdrug_date") & "")            '[hdl_6_hdrug_date] [nvarchar] (10) NULL ,
        ' hdl_count is read into a Long. A NULL throws InvalidCastException like the other numeric
        ' columns.
        hdlR.Counts = dr.Item("hdl_count")                        '[hdl_count] [int] NULL ,
        ' lab_Satisfy is read with no DBNull check and throws on NULL.
        hdlR.lab_Satisfy = dr.Item("hdl_lab_satisfy")             '[hdl_lab_satisfy] [float] NULL ,
        hdlR.ap_Satisfy = Trim(dr.Item("hdl_ap_satisfy") & "")           '[hdl_ap_satisfy] [nvarchar] (10) NULL ,
        hdlR.cap_Satisfy = Trim(dr.Item("hdl_cap_satisfy") & "")          '[hdl_cap_satisfy] [varchar] (10) NULL ,
        hdlR.lab_Implement = Trim(dr.Item("hdl_lab_implement") & "")      '[hdl_lab_implement] [varchar] (10) NULL ,
        hdlR.hb_Satisfy = Trim(dr.Item("hdl_hb_satisfy") & "")          '[hdl_hb_satisfy] [varchar] (10) NULL ,
        hdlR.hdrug_Satisfy = Trim(dr.Item("hdl_hdrug_satisfy") & "")       '[hdl_hdrug_satisfy] [varchar] (10) NULL ,
        ' The Etc fields are read on every load, but they are written only when a new row is
        ' inserted.
        hdlR.Etc1 = Trim(dr.Item("hdl_etc1") & "")                 '[hdl_etc1] [varchar] (255) NULL ,
        hdlR.Etc2 = Trim(dr.Item("hdl_etc2") & "")                 '[hdl_etc2] [varchar] (255) NULL ,
        hdlR.Etc3 = Trim(dr.Item("hdl_etc3") & "")                 '[hdl_etc3] [varchar] (255) NULL ,
        hdlR.Etc4 = Trim(dr.Item("hdl_etc4") & "")                 '[hdl_etc4] [varchar] (255) NULL ,
        hdlR.Etc5 = Trim(dr.Item("hdl_etc5") & "")               '[hdl_etc5] [varchar] (255) NULL

        Return hdlR
    End Function

    ''' <summary>
    ''' Saves one record. When Auto is above 0 it rewrites the row with that hdl_auto. Otherwise it
    ''' adds a new row, so a zero or negative Auto always takes the insert path.
    ''' </summary>
    Public Sub hdlTableInsert(ohdlR As HemoDialysisListRecord)
        Dim hdlR As New HemoDialysisListRecord
        Dim sql As String
        ' ohdlR is a class reference, so hdlR and ohdlR now name the same caller object and
        ' nothing is copied. The object created on the line above is no longer referenced.
        hdlR = ohdlR
        If ohdlR.Auto > 0 Then
            sql = " UPDATE hemodialysislist SET "
            ' The UPDATE never sets hdl_saup, hdl_year, hdl_weibgu, hdl_chart, hdl_etc1 to
            ' hdl_etc5, hdl_dc, hdl_inuser or hdl_indate. Changing Saup, Year, Weibgu, Chart or
            ' Etc1 to Etc5 on a record that already has an Auto does not reach the table; only the
            ' insert path writes them.
            sql = sql & vbLf & " hdl_jinchal = '" & SqlText(hdlR.Jinchal) & "', "
            sql = sql & vbLf & " hdl_docname = '" & SqlText(hdlR.docName) & "', "
            sql = sql & vbLf & " hdl_docmeonheo = '" & SqlText(hdlR.docMeonheo) & "', "
            sql = sql & vbLf & " hdl_suname = '" & SqlText(hdlR.Suname) & "', "
            sql = sql & vbLf & " hdl_sex = '" & SqlText(hdlR.Sex) & "', "
            sql = sql & vbLf & " hdl_birthday = '" & SqlText(hdlR.birthDay) & "', "
            sql = sql & vbLf & " hdl_ibymd = '" & SqlText(hdlR.Ibymd) & "', "
            ' Only the joined skCode string is saved. The same holds for skName, disType and the
            ' *_Month strings further down.
            sql = sql & vbLf & " hdl_skcode = '" & SqlText(hdlR.skCode) & "', "
            sql = sql & vbLf & " hdl_skname = '" & SqlText(hdlR.skName) & "', "
            sql = sql & vbLf & " hdl_hosgubun = '" & SqlText(hdlR.hosGubun) & "', "
            sql = sql & vbLf & " hdl_status = '" & SqlText(hdlR.Status) & "', "

            ' The numbered fields are written back from index 1 to 6. Index 0 is never saved.
            sql = sql & vbLf & " hdl_1_gubun = '" & SqlText(hdlR.Gubun(1)) & "', "
            ' Count(n) is an Integer and is written without quotes. An unset count goes in as 0,
            ' never as NULL.
            sql = sql & vbLf & " hdl_1_count = " & hdlR.Count(1) & ", "
            sql = sql & vbLf & " hdl_2_gubun = '" & SqlText(hdlR.Gubun(2)) & "', "
            sql = sql & vbLf & " hdl_2_count = " & hdlR.Count(2) & ", "
            sql = sql & vbLf & " hdl_3_gubun = '" & SqlText(hdlR.Gubun(3)) & "', "
            sql = sql & vbLf & " hdl_3_count = " & hdlR.Count(3) & ", "
            sql = sql & vbLf & " hdl_4_gubun = '" & SqlText(hdlR.Gubun(4)) & "', "
            sql = sql & vbLf & " hdl_4_count = " & hdlR.Count(4) & ", "
            sql = sql & vbLf & " hdl_5_gubun = '" & SqlText(hdlR.Gubun(5)) & "', "
            sql = sql & vbLf & " hdl_5_count = " & hdlR.Count(5) & ", "
            sql = sql & vbLf & " hdl_6_gubun = '" & SqlText(hdlR.Gubun(6)) & "', "
            sql = sql & vbLf & " hdl_6_count = " & hdlR.Count(6) & ", "

            sql = sql & vbLf & " hdl_first1 = '" & SqlText(hdlR.First1) & "', "
            sql = sql & vbLf & " hdl_firstymd1 = '" & SqlText(hdlR.Firstymd1) & "', "
            sql = sql & vbLf & " hdl_first2 = '" & SqlText(hdlR.First2) & "', "
            sql = sql & vbLf & " hdl_firstymd2 = '" & SqlText(hdlR.Firstymd2) & "', "
            sql = sql & vbLf & " hdl_cause = '" & SqlText(hdlR.Cause) & "', "
            sql = sql & vbLf & " hdl_heart = '" & SqlText(hdlR.Heart) & "', "
            sql = sql & vbLf & " hdl_he_skcode = '" & SqlText(hdlR.he_skCode) & "', "
            sql = sql & vbLf & " hdl_he_skname = '" & SqlText(hdlR.he_skName) & "', "

            sql = sql & vbLf & " hdl_he_gubun1 = '" & SqlText(hdlR.he_Gubun(1)) & "', "
            sql = sql & vbLf & " hdl_he_gubun2 = '" & SqlText(hdlR.he_Gubun(2)) & "', "
            sql = sql & vbLf & " hdl_he_gubun3 = '" & SqlText(hdlR.he_Gubun(3)) & "', "
            sql = sql & vbLf & " hdl_he_gubun4 = '" & SqlText(hdlR.he_Gubun(4)) & "', "

            sql = sql & vbLf & " hdl_brain = '" & SqlText(hdlR.Brain) & "', "
            sql = sql & vbLf & " hdl_br_skcode = '" & SqlText(hdlR.br_skCode) & "', "
            sql = sql & vbLf & " hdl_br_skname = '" & SqlText(hdlR.br_skName) & "', "
            sql = sql & vbLf & " hdl_br_gubun = '" & SqlText(hdlR.br_Gubun) & "', "

            sql = sql & vbLf & " hdl_liver = '" & SqlText(hdlR.Liver) & "', "
            sql = sql & vbLf & " hdl_li_skcode = '" & SqlText(hdlR.li_skCode) & "', "
            sql = sql & vbLf & " hdl_li_skname = '" & SqlText(hdlR.li_skName) & "', "
            sql = sql & vbLf & " hdl_li_gubun = '" & SqlText(hdlR.li_Gubun) & "', "

            sql = sql & vbLf & " hdl_stomach = '" & SqlText(hdlR.Stomach) & "', "
            sql = sql & vbLf & " hdl_st_skcode = '" & SqlText(hdlR.st_skCode) & "', "
            sql = sql & vbLf & " hdl_st_skname = '" & SqlText(hdlR.st_skName) & "', "
            sql = sql & vbLf & " hdl_st_gubun = '" & SqlText(hdlR.st_Gubun) & "', "

            sql = sql & vbLf & " hdl_lungs = '" & SqlText(hdlR.Lungs) & "', "
            sql = sql & vbLf & " hdl_lu_skcode = '" & SqlText(hdlR.lu_skCode) & "', "
            sql = sql & vbLf & " hdl_lu_skname = '" & SqlText(hdlR.lu_skName) & "', "
            sql = sql & vbLf & " hdl_lu_gubun = '" & SqlText(hdlR.lu_Gubun) & "', "

            sql = sql & vbLf & " hdl_tumor = '" & SqlText(hdlR.Tumor) & "', "
            sql = sql & vbLf & " hdl_tu_skcode = '" & SqlText(hdlR.tu_skCode) & "', "
            sql = sql & vbLf & " hdl_tu_skname = '" & SqlText(hdlR.tu_skName) & "', "
            sql = sql & vbLf & " hdl_tu_gubun = '" & SqlText(hdlR.tu_Gubun) & "', "

            sql = sql & vbLf & " hdl_diabetic = '" & SqlText(hdlR.Diabetic) & "', "
            sql = sql & vbLf & " hdl_di_skcode = '" & SqlText(hdlR.di_skCode) & "', "
            sql = sql & vbLf & " hdl_di_skname = '" & SqlText(hdlR.di_skName) & "', "
            sql = sql & vbLf & " hdl_di_gubun = '" & SqlText(hdlR.di_Gubun) & "', "

            sql = sql & vbLf & " hdl_disability = '" & SqlText(hdlR.Disability) & "', "
            sql = sql & vbLf & " hdl_distype = '" & SqlText(hdlR.disType) & "', "
            ' Doubles are turned into text by VB string concatenation, which uses the current
            ' culture's number format. The generated SQL expects '.' as the decimal sign: under a
            ' culture that writes 13.2 as "13,2", the comma would be read as a separator between
            ' two values.
            sql = sql & vbLf & " hdl_height = " & hdlR.Height & ", "
            ' The weights for each set are doubles written without quotes, so the decimal sign
            ' rule above applies to them.
            sql = sql & vbLf & " hdl_1_wg_check = '" & SqlText(hdlR.wg_Check(1)) & "', "
            sql = sql & vbLf & " hdl_1_before_weight = " & hdlR.before_Weight(1) & ", "
            sql = sql & vbLf & " hdl_1_after_weight = " & hdlR.after_Weight(1) & ", "
            sql = sql & vbLf & " hdl_2_wg_check = '" & SqlText(hdlR.wg_Check(2)) & "', "
            sql = sql & vbLf & " hdl_2_before_weight = " & hdlR.before_Weight(2) & ", "
            sql = sql & vbLf & " hdl_2_after_weight = " & hdlR.after_Weight(2) & ", "
            sql = sql & vbLf & " hdl_3_wg_check = '" & SqlText(hdlR.wg_Check(3)) & "', "
            sql = sql & vbLf & " hdl_3_before_weight = " & hdlR.before_Weight(3) & ", "
            sql = sql & vbLf & " hdl_3_after_weight = " & hdlR.after_Weight(3) & ", "
            sql = sql & vbLf & " hdl_4_wg_check = '" & SqlText(hdlR.wg_Check(4)) & "', "
            sql = sql & vbLf & " hdl_4_before_weight = " & hdlR.before_Weight(4) & ", "
            sql = sql & vbLf & " hdl_4_after_weight = " & hdlR.after_Weight(4) & ", "
            sql = sql & vbLf & " hdl_5_wg_check = '" & SqlText(hdlR.wg_Check(5)) & "', "
            sql = sql & vbLf & " hdl_5_before_weight = " & hdlR.before_Weight(5) & ", "
            sql = sql & vbLf & " hdl_5_after_weight = " & hdlR.after_Weight(5) & ", "
            sql = sql & vbLf & " hdl_6_wg_check = '" & SqlText(hdlR.wg_Check(6)) & "', "
            sql = sql & vbLf & " hdl_6_before_weight = " & hdlR.before_Weight(6) & ", "
            sql = sql & vbLf & " hdl_6_after_weight = " & hdlR.after_Weight(6) & ", "

            ' ap_Value1 and ap_Value2 are doubles written without quotes; Appropriate and ap_Date
            ' are quoted text.
            sql = sql & vbLf & " hdl_1_appropriate = '" & SqlText(hdlR.Appropriate(1)) & "', "
            sql = sql & vbLf & " hdl_1_ap_date = '" & SqlText(hdlR.ap_Date(1)) & "', "
            sql = sql & vbLf & " hdl_1_ap_value1 = " & hdlR.ap_Value1(1) & ", "
            sql = sql & vbLf & " hdl_1_ap_value2 = " & hdlR.ap_Value2(1) & ", "
            sql = sql & vbLf & " hdl_2_appropriate = '" & SqlText(hdlR.Appropriate(2)) & "', "
            sql = sql & vbLf & " hdl_2_ap_date = '" & SqlText(hdlR.ap_Date(2)) & "', "
            sql = sql & vbLf & " hdl_2_ap_value1 = " & hdlR.ap_Value1(2) & ", "
            sql = sql & vbLf & " hdl_2_ap_value2 = " & hdlR.ap_Value2(2) & ", "
            sql = sql & vbLf & " hdl_3_appropriate = '" & SqlText(hdlR.Appropriate(3)) & "', "
            sql = sql & vbLf & " hdl_3_ap_date = '" & SqlText(hdlR.ap_Date(3)) & "', "
            sql = sql & vbLf & " hdl_3_ap_value1 = " & hdlR.ap_Value1(3) & ", "
            sql = sql & vbLf & " hdl_3_ap_value2 = " & hdlR.ap_Value2(3) & ", "
            sql = sql & vbLf & " hdl_4_appropriate = '" & SqlText(hdlR.Appropriate(4)) & "', "
            sql = sql & vbLf & " hdl_4_ap_date = '" & SqlText(hdlR.ap_Date(4)) & "', "
            sql = sql & vbLf & " hdl_4_ap_value1 = " & hdlR.ap_Value1(4) & ", "
            sql = sql & vbLf & " hdl_4_ap_value2 = " & hdlR.ap_Value2(4) & ", "
            sql = sql & vbLf & " hdl_5_appropriate = '" & SqlText(hdlR.Appropriate(5)) & "', "
            sql = sql & vbLf & " hdl_5_ap_date = '" & SqlText(hdlR.ap_Date(5)) & "', "
            sql = sql & vbLf & " hdl_5_ap_value1 = " & hdlR.ap_Value1(5) & ", "
            sql = sql & vbLf & " hdl_5_ap_value2 = " & hdlR.ap_Value2(5) & ", "
            sql = sql & vbLf & " hdl_6_appropriate = '" & SqlText(hdlR.Appropriate(6)) & "', "
            sql = sql & vbLf & " hdl_6_ap_date = '" & SqlText(hdlR.ap_Date(6)) & "', "
            sql = sql & vbLf & " hdl_6_ap_value1 = " & hdlR.ap_Value1(6) & ", "
            sql = sql & vbLf & " hdl_6_ap_value2 = " & hdlR.ap_Value2(6) & ", "

            sql = sql & vbLf & " hdl_1_vas_1 = '" & SqlText(hdlR.Vas_1(1)) & "', "
            sql = sql & vbLf & " hdl_1_vas_1_1 = '" & SqlText(hdlR.Vas_1_1(1)) & "', "
            sql = sql & vbLf & " hdl_1_vas_2 = '" & SqlText(hdlR.Vas_2(1)) & "', "
            sql = sql & vbLf & " hdl_1_vas_2_1 = '" & SqlText(hdlR.Vas_2_1(1)) & "', "
            sql = sql & vbLf & " hdl_1_vas_3 = '" & SqlText(hdlR.Vas_3(1)) & "', "
            sql = sql & vbLf & " hdl_1_vas_3_1 = '" & SqlText(hdlR.Vas_3_1(1)) & "', "
            sql = sql & vbLf & " hdl_2_vas_1 = '" & SqlText(hdlR.Vas_1(2)) & "', "
            sql = sql & vbLf & " hdl_2_vas_1_1 = '" & SqlText(hdlR.Vas_1_1(2)) & "', "
            sql = sql & vbLf & " hdl_2_vas_2 = '" & SqlText(hdlR.Vas_2(2)) & "', "
            sql = sql & vbLf & " hdl_2_vas_2_1 = '" & SqlText(hdlR.Vas_2_1(2)) & "', "
            sql = sql & vbLf & " hdl_2_vas_3 = '" & SqlText(hdlR.Vas_3(2)) & "', "
            sql = sql & vbLf & " hdl_2_vas_3_1 = '" & SqlText(hdlR.Vas_3_1(2)) & "', "
            sql = sql & vbLf & " hdl_3_vas_1 = '" & SqlText(hdlR.Vas_1(3)) & "', "
            sql = sql & vbLf & " hdl_3_vas_1_1 = '" & SqlText(hdlR.Vas_1_1(3)) & "', "
            sql = sql & vbLf & " hdl_3_vas_2 = '" & SqlText(hdlR.Vas_2(3)) & "', "
            sql = sql & vbLf & " hdl_3_vas_2_1 = '" & SqlText(hdlR.Vas_2_1(3)) & "', "
            sql = sql & vbLf & " hdl_3_vas_3 = '" & SqlText(hdlR.Vas_3(3)) & "', "
            sql = sql & vbLf & " hdl_3_vas_3_1 = '" & SqlText(hdlR.Vas_3_1(3)) & "', "
            sql = sql & vbLf & " hdl_4_vas_1 = '" & SqlText(hdlR.Vas_1(4)) & "', "
            sql = sql & vbLf & " hdl_4_vas_1_1 = '" & SqlText(hdlR.Vas_1_1(4)) & "', "
            sql = sql & vbLf & " hdl_4_vas_2 = '" & SqlText(hdlR.Vas_2(4)) & "', "
            sql = sql & vbLf & " hdl_4_vas_2_1 = '" & SqlText(hdlR.Vas_2_1(4)) & "', "
            sql = sql & vbLf & " hdl_4_vas_3 = '" & SqlText(hdlR.Vas_3(4)) & "', "
            sql = sql & vbLf & " hdl_4_vas_3_1 = '" & SqlText(hdlR.Vas_3_1(4)) & "', "
            sql = sql & vbLf & " hdl_5_vas_1 = '" & SqlText(hdlR.Vas_1(5)) & "', "
            sql = sql & vbLf & " hdl_5_vas_1_1 = '" & SqlText(hdlR.Vas_1_1(5)) & "', "
            sql = sql & vbLf & " hdl_5_vas_2 = '" & SqlText(hdlR.Vas_2(5)) & "', "
            sql = sql & vbLf & " hdl_5_vas_2_1 = '" & SqlText(hdlR.Vas_2_1(5)) & "', "
            sql = sql & vbLf & " hdl_5_vas_3 = '" & SqlText(hdlR.Vas_3(5)) & "', "
            sql = sql & vbLf & " hdl_5_vas_3_1 = '" & SqlText(hdlR.Vas_3_1(5)) & "', "
            sql = sql & vbLf & " hdl_6_vas_1 = '" & SqlText(hdlR.Vas_1(6)) & "', "
            sql = sql & vbLf & " hdl_6_vas_1_1 = '" & SqlText(hdlR.Vas_1_1(6)) & "', "
            sql = sql & vbLf & " hdl_6_vas_2 = '" & SqlText(hdlR.Vas_2(6)) & "', "
            sql = sql & vbLf & " hdl_6_vas_2_1 = '" & SqlText(hdlR.Vas_2_1(6)) & "', "
            sql = sql & vbLf & " hdl_6_vas_3 = '" & SqlText(hdlR.Vas_3(6)) & "', "
            sql = sql & vbLf & " hdl_6_vas_3_1 = '" & SqlText(hdlR.Vas_3_1(6)) & "', "

            ' hb_Value(n) is a double written without quotes. Hb(n) and hb_Date(n) are quoted.
            sql = sql & vbLf & " hdl_1_hb = '" & SqlText(hdlR.Hb(1)) & "', "
            sql = sql & vbLf & " hdl_1_hb_date = '" & SqlText(hdlR.hb_Date(1)) & "', "
            sql = sql & vbLf & " hdl_1_hb_value = " & hdlR.hb_Value(1) & ", "
            sql = sql & vbLf & " hdl_2_hb = '" & SqlText(hdlR.Hb(2)) & "', "
            sql = sql & vbLf & " hdl_2_hb_date = '" & SqlText(hdlR.hb_Date(2)) & "', "
            sql = sql & vbLf & " hdl_2_hb_value = " & hdlR.hb_Value(2) & ", "
            sql = sql & vbLf & " hdl_3_hb = '" & SqlText(hdlR.Hb(3)) & "', "
            sql = sql & vbLf & " hdl_3_hb_date = '" & SqlText(hdlR.hb_Date(3)) & "', "
            sql = sql & vbLf & " hdl_3_hb_value = " & hdlR.hb_Value(3) & ", "
            sql = sql & vbLf & " hdl_4_hb = '" & SqlText(hdlR.Hb(4)) & "', "
            sql = sql & vbLf & " hdl_4_hb_date = '" & SqlText(hdlR.hb_Date(4)) & "', "
            sql = sql & vbLf & " hdl_4_hb_value = " & hdlR.hb_Value(4) & ", "
            sql = sql & vbLf & " hdl_5_hb = '" & SqlText(hdlR.Hb(5)) & "', "
            sql = sql & vbLf & " hdl_5_hb_date = '" & SqlText(hdlR.hb_Date(5)) & "', "
            sql = sql & vbLf & " hdl_5_hb_value = " & hdlR.hb_Value(5) & ", "
            sql = sql & vbLf & " hdl_6_hb = '" & SqlText(hdlR.Hb(6)) & "', "
            sql = sql & vbLf & " hdl_6_hb_date = '" & SqlText(hdlR.hb_Date(6)) & "', "
            sql = sql & vbLf & " hdl_6_hb_value = " & hdlR.hb_Value(6) & ", "

            sql = sql & vbLf & " hdl_1_plt = '" & SqlText(hdlR.Plt(1)) & "', "
            sql = sql & vbLf & " hdl_2_plt = '" & SqlText(hdlR.Plt(2)) & "', "
            sql = sql & vbLf & " hdl_3_plt = '" & SqlText(hdlR.Plt(3)) & "', "
            sql = sql & vbLf & " hdl_4_plt = '" & SqlText(hdlR.Plt(4)) & "', "
            sql = sql & vbLf & " hdl_5_plt = '" & SqlText(hdlR.Plt(5)) & "', "
            sql = sql & vbLf & " hdl_6_plt = '" & SqlText(hdlR.Plt(6)) & "', "

            sql = sql & vbLf & " hdl_1_tp = '" & SqlText(hdlR.Tp(1)) & "', "
            sql = sql & vbLf & " hdl_2_tp = '" & SqlText(hdlR.Tp(2)) & "', "
            sql = sql & vbLf & " hdl_3_tp = '" & SqlText(hdlR.Tp(3)) & "', "
            sql = sql & vbLf & " hdl_4_tp = '" & SqlText(hdlR.Tp(4)) & "', "
            sql = sql & vbLf & " hdl_5_tp = '" & SqlText(hdlR.Tp(5)) & "', "
            sql = sql & vbLf & " hdl_6_tp = '" & SqlText(hdlR.Tp(6)) & "', "

            sql = sql & vbLf & " hdl_1_alb = '" & SqlText(hdlR.Alb(1)) & "', "
            sql = sql & vbLf & " hdl_1_alb_value = " & hdlR.alb_Value(1) & ", "
            sql = sql & vbLf & " hdl_2_alb = '" & SqlText(hdlR.Alb(2)) & "', "
            sql = sql & vbLf & " hdl_2_alb_value = " & hdlR.alb_Value(2) & ", "
            sql = sql & vbLf & " hdl_3_alb = '" & SqlText(hdlR.Alb(3)) & "', "
            sql = sql & vbLf & " hdl_3_alb_value = " & hdlR.alb_Value(3) & ", "
            sql = sql & vbLf & " hdl_4_alb = '" & SqlText(hdlR.Alb(4)) & "', "
            sql = sql & vbLf & " hdl_4_alb_value = " & hdlR.alb_Value(4) & ", "
            sql = sql & vbLf & " hdl_5_alb = '" & SqlText(hdlR.Alb(5)) & "', "
            sql = sql & vbLf & " hdl_5_alb_value = " & hdlR.alb_Value(5) & ", "
            sql = sql & vbLf & " hdl_6_alb = '" & SqlText(hdlR.Alb(6)) & "', "
            sql = sql & vbLf & " hdl_6_alb_value = " & hdlR.alb_Value(6) & ", "

            sql = sql & vbLf & " hdl_1_glu = '" & SqlText(hdlR.Glu(1)) & "', "
            sql = sql & vbLf & " hdl_2_glu = '" & SqlText(hdlR.Glu(2)) & "', "
            sql = sql & vbLf & " hdl_3_glu = '" & SqlText(hdlR.Glu(3)) & "', "
            sql = sql & vbLf & " hdl_4_glu = '" & SqlText(hdlR.Glu(4)) & "', "
            sql = sql & vbLf & " hdl_5_glu = '" & SqlText(hdlR.Glu(5)) & "', "
            sql = sql & vbLf & " hdl_6_glu = '" & SqlText(hdlR.Glu(6)) & "', "
            sql = sql & vbLf & " hdl_1_bun = '" & SqlText(hdlR.Bun(1)) & "', "
            sql = sql & vbLf & " hdl_2_bun = '" & SqlText(hdlR.Bun(2)) & "', "
            sql = sql & vbLf & " hdl_3_bun = '" & SqlText(hdlR.Bun(3)) & "', "
            sql = sql & vbLf & " hdl_4_bun = '" & SqlText(hdlR.Bun(4)) & "', "
            sql = sql & vbLf & " hdl_5_bun = '" & SqlText(hdlR.Bun(5)) & "', "
            sql = sql & vbLf & " hdl_6_bun = '" & SqlText(hdlR.Bun(6)) & "', "
            sql = sql & vbLf & " hdl_1_cre = '" & SqlText(hdlR.Cre(1)) & "', "
            sql = sql & vbLf & " hdl_1_cre_value = " & hdlR.cre_Value(1) & ", "
            sql = sql & vbLf & " hdl_2_cre = '" & SqlText(hdlR.Cre(2)) & "', "
            sql = sql & vbLf & " hdl_2_cre_value = " & hdlR.cre_Value(2) & ", "
            sql = sql & vbLf & " hdl_3_cre = '" & SqlText(hdlR.Cre(3)) & "', "
            sql = sql & vbLf & " hdl_3_cre_value = " & hdlR.cre_Value(3) & ", "
            sql = sql & vbLf & " hdl_4_cre = '" & SqlText(hdlR.Cre(4)) & "', "
            sql = sql & vbLf & " hdl_4_cre_value = " & hdlR.cre_Value(4) & ", "
            sql = sql & vbLf & " hdl_5_cre = '" & SqlText(hdlR.Cre(5)) & "', "
            sql = sql & vbLf & " hdl_5_cre_value = " & hdlR.cre_Value(5) & ", "
            sql = sql & vbLf & " hdl_6_cre = '" & SqlText(hdlR.Cre(6)) & "', "
            sql = sql & vbLf & " hdl_6_cre_value = " & hdlR.cre_Value(6) & ", "
            sql = sql & vbLf & " hdl_1_ua = '" & SqlText(hdlR.Ua(1)) & "', "
            sql = sql & vbLf & " hdl_2_ua = '" & SqlText(hdlR.Ua(2)) & "', "
            sql = sql & vbLf & " hdl_3_ua = '" & SqlText(hdlR.Ua(3)) & "', "
            sql = sql & vbLf & " hdl_4_ua = '" & SqlText(hdlR.Ua(4)) & "', "
            sql = sql & vbLf & " hdl_5_ua = '" & SqlText(hdlR.Ua(5)) & "', "
            sql = sql & vbLf & " hdl_6_ua = '" & SqlText(hdlR.Ua(6)) & "', "
            sql = sql & vbLf & " hdl_1_na = '" & SqlText(hdlR.Na(1)) & "', "
            sql = sql & vbLf & " hdl_2_na = '" & SqlText(hdlR.Na(2)) & "', "
            sql = sql & vbLf & " hdl_3_na = '" & SqlText(hdlR.Na(3)) & "', "
            sql = sql & vbLf & " hdl_4_na = '" & SqlText(hdlR.Na(4)) & "', "
            sql = sql & vbLf & " hdl_5_na = '" & SqlText(hdlR.Na(5)) & "', "
            sql = sql & vbLf & " hdl_6_na = '" & SqlText(hdlR.Na(6)) & "', "

            ' MySQL does not tell column name case apart, so hdl_1_K and hdl_2_k below are matched
            ' the same way.
            sql = sql & vbLf & " hdl_1_K = '" & SqlText(hdlR.K(1)) & "', "
            sql = sql & vbLf & " hdl_2_k = '" & SqlText(hdlR.K(2)) & "', "
            sql = sql & vbLf & " hdl_3_k = '" & SqlText(hdlR.K(3)) & "', "
            sql = sql & vbLf & " hdl_4_k = '" & SqlText(hdlR.K(4)) & "', "
            sql = sql & vbLf & " hdl_5_k = '" & SqlText(hdlR.K(5)) & "', "
            sql = sql & vbLf & " hdl_6_k = '" & SqlText(hdlR.K(6)) & "', "

            ' Each CaP set writes two quoted dates and two doubles without quotes.
            sql = sql & vbLf & " hdl_1_cap = '" & SqlText(hdlR.CaP(1)) & "', "
            sql = sql & vbLf & " hdl_1_ca_date = '" & SqlText(hdlR.ca_Date(1)) & "', "
            sql = sql & vbLf & " hdl_1_p_date = '" & SqlText(hdlR.p_Date(1)) & "', "
            sql = sql & vbLf & " hdl_1_ca_value = " & hdlR.ca_Value(1) & ", "
            sql = sql & vbLf & " hdl_1_p_value = " & hdlR.p_Value(1) & ", "
            sql = sql & vbLf & " hdl_2_cap = '" & SqlText(hdlR.CaP(2)) & "', "
            sql = sql & vbLf & " hdl_2_ca_date = '" & SqlText(hdlR.ca_Date(2)) & "', "
            sql = sql & vbLf & " hdl_2_p_date = '" & SqlText(hdlR.p_Date(2)) & "', "
            sql = sql & vbLf & " hdl_2_ca_value = " & hdlR.ca_Value(2) & ", "
            sql = sql & vbLf & " hdl_2_p_value = " & hdlR.p_Value(2) & ", "
            sql = sql & vbLf & " hdl_3_cap = '" & SqlText(hdlR.CaP(3)) & "', "
            sql = sql & vbLf & " hdl_3_ca_date = '" & SqlText(hdlR.ca_Date(3)) & "' , "
            sql = sql & vbLf & " hdl_3_p_date = '" & SqlText(hdlR.p_Date(3)) & "', "
            sql = sql & vbLf & " hdl_3_ca_value = " & hdlR.ca_Value(3) & ", "
            sql = sql & vbLf & " hdl_3_p_value = " & hdlR.p_Value(3) & ", "
            sql = sql & vbLf & " hdl_4_cap = '" & SqlText(hdlR.CaP(4)) & "', "
            sql = sql & vbLf & " hdl_4_ca_date = '" & SqlText(hdlR.ca_Date(4)) & "', "
            sql = sql & vbLf & " hdl_4_p_date = '" & SqlText(hdlR.p_Date(4)) & "', "
            sql = sql & vbLf & " hdl_4_ca_value = " & hdlR.ca_Value(4) & ", "
            sql = sql & vbLf & " hdl_4_p_value = " & hdlR.p_Value(4) & ", "
            sql = sql & vbLf & " hdl_5_cap = '" & SqlText(hdlR.CaP(5)) & "', "
            sql = sql & vbLf & " hdl_5_ca_date = '" & SqlText(hdlR.ca_Date(5)) & "', "
            sql = sql & vbLf & " hdl_5_p_date = '" & SqlText(hdlR.p_Date(5)) & "', "
            sql = sql & vbLf & " hdl_5_ca_value = " & hdlR.ca_Value(5) & ", "
            sql = sql & vbLf & " hdl_5_p_value = " & hdlR.p_Value(5) & ", "
            sql = sql & vbLf & " hdl_6_cap = '" & SqlText(hdlR.CaP(6)) & "', "
            sql = sql & vbLf & " hdl_6_ca_date = '" & SqlText(hdlR.ca_Date(6)) & "', "
            sql = sql & vbLf & " hdl_6_p_date = '" & SqlText(hdlR.p_Date(6)) & "', "
            sql = sql & vbLf & " hdl_6_ca_value = " & hdlR.ca_Value(6) & ", "
            sql = sql & vbLf & " hdl_6_p_value = " & hdlR.p_Value(6) & ", "
            sql = sql & vbLf & " hdl_1_tibc = '" & SqlText(hdlR.Tibc(1)) & "', "
            sql = sql & vbLf & " hdl_2_tibc = '" & SqlText(hdlR.Tibc(2)) & "', "
            sql = sql & vbLf & " hdl_3_tibc = '" & SqlText(hdlR.Tibc(3)) & "', "
            sql = sql & vbLf & " hdl_4_tibc = '" & SqlText(hdlR.Tibc(4)) & "', "
            sql = sql & vbLf & " hdl_5_tibc = '" & SqlText(hdlR.Tibc(5)) & "', "
            sql = sql & vbLf & " hdl_6_tibc = '" & SqlText(hdlR.Tibc(6)) & "', "

            sql = sql & vbLf & " hdl_1_fe = '" & SqlText(hdlR.Fe(1)) & "', "
            sql = sql & vbLf & " hdl_2_fe = '" & SqlText(hdlR.Fe(2)) & "', "
            sql = sql & vbLf & " hdl_3_fe = '" & SqlText(hdlR.Fe(3)) & "', "
            sql = sql & vbLf & " hdl_4_fe = '" & SqlText(hdlR.Fe(4)) & "', "
            sql = sql & vbLf & " hdl_5_fe = '" & SqlText(hdlR.Fe(5)) & "', "
            sql = sql & vbLf & " hdl_6_fe = '" & SqlText(hdlR.Fe(6)) & "', "

            sql = sql & vbLf & " hdl_1_ferritin = '" & SqlText(hdlR.Ferritin(1)) & "', "
            sql = sql & vbLf & " hdl_2_ferritin = '" & SqlText(hdlR.Ferritin(2)) & "', "
            sql = sql & vbLf & " hdl_3_ferritin = '" & SqlText(hdlR.Ferritin(3)) & "', "
            sql = sql & vbLf & " hdl_4_ferritin = '" & SqlText(hdlR.Ferritin(4)) & "', "
            sql = sql & vbLf & " hdl_5_ferritin = '" & SqlText(hdlR.Ferritin(5)) & "', "
            sql = sql & vbLf & " hdl_6_ferritin = '" & SqlText(hdlR.Ferritin(6)) & "', "
            sql = sql & vbLf & " hdl_1_pth = '" & SqlText(hdlR.Pth(1)) & "', "
            sql = sql & vbLf & " hdl_2_pth = '" & SqlText(hdlR.Pth(2)) & "', "
            sql = sql & vbLf & " hdl_3_pth = '" & SqlText(hdlR.Pth(3)) & "', "
            sql = sql & vbLf & " hdl_4_pth = '" & SqlText(hdlR.Pth(4)) & "', "
            sql = sql & vbLf & " hdl_5_pth = '" & SqlText(hdlR.Pth(5)) & "', "
            sql = sql & vbLf & " hdl_6_pth = '" & SqlText(hdlR.Pth(6)) & "', "
            sql = sql & vbLf & " hdl_1_hba1c = '" & SqlText(hdlR.HbA1c(1)) & "', "
            sql = sql & vbLf & " hdl_2_hba1c = '" & SqlText(hdlR.HbA1c(2)) & "', "
            sql = sql & vbLf & " hdl_3_hba1c = '" & SqlText(hdlR.HbA1c(3)) & "', "
            sql = sql & vbLf & " hdl_4_hba1c = '" & SqlText(hdlR.HbA1c(4)) & "', "
            sql = sql & vbLf & " hdl_5_hba1c = '" & SqlText(hdlR.HbA1c(5)) & "', "
            sql = sql & vbLf & " hdl_6_hba1c = '" & SqlText(hdlR.HbA1c(6)) & "', "
            sql = sql & vbLf & " hdl_1_chestpa = '" & SqlText(hdlR.ChestPA(1)) & "', "
            sql = sql & vbLf & " hdl_2_chestpa = '" & SqlText(hdlR.ChestPA(2)) & "', "
            sql = sql & vbLf & " hdl_3_chestpa = '" & SqlText(hdlR.ChestPA(3)) & "', "
            sql = sql & vbLf & " hdl_4_chestpa = '" & SqlText(hdlR.ChestPA(4)) & "', "
            sql = sql & vbLf & " hdl_5_chestpa = '" & SqlText(hdlR.ChestPA(5)) & "', "
            sql = sql & vbLf & " hdl_6_chestpa = '" & SqlText(hdlR.ChestPA(6)) & "', "

            ' The month strings are saved as they stand. The character arrays built from them on
            ' read are not written.
            sql = sql & vbLf & " hdl_hbsag = '" & SqlText(hdlR.HBsAg) & "', "
            sql = sql & vbLf & " hdl_hbsag_month = '" & SqlText(hdlR.hbsag_Month) & "', "
            sql = sql & vbLf & " hdl_hbsab = '" & SqlText(hdlR.HBsAb) & "', "
            sql = sql & vbLf & " hdl_hbsab_month = '" & SqlText(hdlR.hbsab_Month) & "', "
            sql = sql & vbLf & " hdl_hcvab = '" & SqlText(hdlR.HCVAb) & "', "
            sql = sql & vbLf & " hdl_hcvab_month = '" & SqlText(hdlR.hcvab_Month) & "', "
            sql = sql & vbLf & " hdl_ekg = '" & SqlText(hdlR.EKG) & "', "
            ' This reads ohdlR where the other lines read hdlR. Both names refer to the same
            ' object, so the value is the same.
            sql = sql & vbLf & " hdl_ekg_month = '" & SqlText(ohdlR.ekg_Month) & "', "

            sql = sql & vbLf & " hdl_1_hdrug = '" & SqlText(hdlR.HDrug(1)) & "', "
            sql = sql & vbLf & " hdl_1_hdrug_date = '" & SqlText(hdlR.hdrug_Date(1)) & "', "
            sql = sql & vbLf & " hdl_2_hdrug = '" & SqlText(hdlR.HDrug(2)) & "', "
            sql = sql & vbLf & " hdl_2_hdrug_date = '" & SqlText(hdlR.hdrug_Date(2)) & "', "
            sql = sql & vbLf & " hdl_3_hdrug = '" & SqlText(hdlR.HDrug(3)) & "', "
            sql = sql & vbLf & " hdl_3_hdrug_date = '" & SqlText(hdlR.hdrug_Date(3)) & "', "
            sql = sql & vbLf & " hdl_4_hdrug = '" & SqlText(hdlR.HDrug(4)) & "', "
            sql = sql & vbLf & " hdl_4_hdrug_date = '" & SqlText(hdlR.hdrug_Date(4)) & "', "
            sql = sql & vbLf & " hdl_5_hdrug = '" & SqlText(hdlR.HDrug(5)) & "', "
            sql = sql & vbLf & " hdl_5_hdrug_date = '" & SqlText(hdlR.hdrug_Date(5)) & "', "
            sql = sql & vbLf & " hdl_6_hdrug = '" & SqlText(hdlR.HDrug(6)) & "', "
            sql = sql & vbLf & " hdl_6_hdrug_date = '" & SqlText(hdlR.hdrug_Date(6)) & "', "

            ' Counts is a Long and lab_Satisfy a Double, both written without quotes. The rest of
            ' the list is quoted text.
            sql = sql & vbLf & " hdl_count = " & hdlR.Counts & ", "
            sql = sql & vbLf & " hdl_lab_satisfy = " & hdlR.lab_Satisfy & ", "
            sql = sql & vbLf & " hdl_ap_satisfy = '" & SqlText(hdlR.ap_Satisfy) & "', "
            sql = sql & vbLf & " hdl_cap_satisfy = '" & SqlText(hdlR.cap_Satisfy) & "', "
            sql = sql & vbLf & " hdl_lab_implement = '" & SqlText(hdlR.lab_Implement) & "', "
            sql = sql & vbLf & " hdl_hb_satisfy = '" & SqlText(hdlR.hb_Satisfy) & "', "
            sql = sql & vbLf & " hdl_hdrug_satisfy = '" & SqlText(hdlR.hdrug_Satisfy) & "', "

            ' The editing user is taken from the shared USERNAME at save time, not from any field
            ' of the record.
            sql = sql & vbLf & " hdl_upuser = '" & SqlText(pelnodexModCommon.modCommon.USERNAME) & "', "
            ' The stamp comes from the database server's clock, not the client's. The format
            ' '%Y%m%d%H%i%s' gives 14 digits with no separators, year first, so such stamps sort
            ' correctly as plain text.
            sql = sql & vbLf & " hdl_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
            ' The WHERE tests only hdl_auto and not hdl_dc, so a row whose hdl_dc is '1' is still
            ' overwritten when its id is passed in. If no row has this id, the statement changes
            ' nothing and no new row is made.
            sql = sql & vbLf & " WHERE hdl_auto = " & hdlR.Auto & " "
            pelnodexModCommon.modCommon.My_EXECUTE(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
        Else
            ' REPLACE INTO means that if the new row collides with an existing row on any unique
            ' key the table defines, MySQL deletes that row and inserts this one instead of
            ' failing. Which keys those are is decided by the table, not by this code.
            sql = " REPLACE INTO hemodialysislist "
            ' The column list and the VALUES lines are matched by position only. Adding, removing
            ' or moving a column needs the same change in both lists at the same place. Otherwise
            ' values land in the wrong columns, or MySQL rejects the statement for a column count
            ' mismatch.
            sql = sql & vbLf & " ( hdl_auto, hdl_saup, hdl_year, hdl_weibgu, hdl_chart, hdl_jinchal, hdl_docname, hdl_docmeonheo, hdl_suname, hdl_sex, hdl_birthday, hdl_ibymd, hdl_skcode, hdl_skname, hdl_hosgubun, hdl_status, hdl_1_gubun, hdl_1_count, "
            sql = sql & vbLf & " hdl_2_gubun, hdl_2_count, hdl_3_gubun , hdl_3_count, hdl_4_gubun, hdl_4_count, hdl_5_gubun, hdl_5_count, hdl_6_gubun, hdl_6_count, hdl_first1, hdl_firstymd1, hdl_first2, "
            sql = sql & vbLf & " hdl_firstymd2, hdl_cause, hdl_heart, hdl_he_skcode, hdl_he_skname, hdl_he_gubun1, hdl_he_gubun2, hdl_he_gubun3, hdl_he_gubun4, hdl_brain, hdl_br_skcode, hdl_br_skname, "
            sql = sql & vbLf & " hdl_br_gubun, hdl_liver, hdl_li_skcode, hdl_li_skname, hdl_li_gubun, hdl_stomach, hdl_st_skcode, hdl_st_skname, hdl_st_gubun, hdl_lungs, hdl_lu_skcode, hdl_lu_skname, "
            sql = sql & vbLf & " hdl_lu_gubun, hdl_tumor, hdl_tu_skcode, hdl_tu_skname, hdl_tu_gubun, hdl_diabetic, hdl_di_skcode, hdl_di_skname, hdl_di_gubun, hdl_disability, hdl_distype, hdl_height, "
            sql = sql & vbLf & " hdl_1_wg_check, hdl_1_before_weight, hdl_1_after_weight, hdl_2_wg_check, hdl_2_before_weight, hdl_2_after_weight, hdl_3_wg_check, hdl_3_before_weight, hdl_3_after_weight, "
            sql = sql & vbLf & " hdl_4_wg_check, hdl_4_before_weight, hdl_4_after_weight, hdl_5_wg_check, hdl_5_before_weight, hdl_5_after_weight, hdl_6_wg_check, hdl_6_before_weight, hdl_6_after_weight, "
            sql = sql & vbLf & " hdl_1_appropriate, hdl_1_ap_date, hdl_1_ap_value1, hdl_1_ap_value2, hdl_2_appropriate, hdl_2_ap_date, hdl_2_ap_value1, hdl_2_ap_value2, hdl_3_appropriate, hdl_3_ap_date, "
            sql = sql & vbLf & " hdl_3_ap_value1, hdl_3_ap_value2, hdl_4_appropriate, hdl_4_ap_date, hdl_4_ap_value1, hdl_4_ap_value2, hdl_5_appropriate, hdl_5_ap_date, hdl_5_ap_value1, hdl_5_ap_value2, "
            sql = sql & vbLf & " hdl_6_appropriate, hdl_6_ap_date, hdl_6_ap_value1, hdl_6_ap_value2, hdl_1_vas_1, hdl_1_vas_1_1, hdl_1_vas_2, hdl_1_vas_2_1, hdl_1_vas_3, hdl_1_vas_3_1, hdl_2_vas_1, "
            sql = sql & vbLf & " hdl_2_vas_1_1, hdl_2_vas_2, hdl_2_vas_2_1, hdl_2_vas_3, hdl_2_vas_3_1, hdl_3_vas_1, hdl_3_vas_1_1, hdl_3_vas_2, hdl_3_vas_2_1, hdl_3_vas_3, hdl_3_vas_3_1, hdl_4_vas_1, "
            sql = sql & vbLf & " hdl_4_vas_1_1, hdl_4_vas_2, hdl_4_vas_2_1, hdl_4_vas_3, hdl_4_vas_3_1, hdl_5_vas_1, hdl_5_vas_1_1, hdl_5_vas_2, hdl_5_vas_2_1, hdl_5_vas_3, hdl_5_vas_3_1, hdl_6_vas_1, "
            sql = sql & vbLf & " hdl_6_vas_1_1, hdl_6_vas_2 , hdl_6_vas_2_1, hdl_6_vas_3, hdl_6_vas_3_1, hdl_1_hb, hdl_1_hb_date, hdl_1_hb_value, hdl_2_hb, hdl_2_hb_date, hdl_2_hb_value, hdl_3_hb, "
            sql = sql & vbLf & " hdl_3_hb_date, hdl_3_hb_value, hdl_4_hb, hdl_4_hb_date , hdl_4_hb_value, hdl_5_hb, hdl_5_hb_date, hdl_5_hb_value, hdl_6_hb, hdl_6_hb_date, hdl_6_hb_value, hdl_1_plt, "
            sql = sql & vbLf & " hdl_2_plt, hdl_3_plt, hdl_4_plt, hdl_5_plt, hdl_6_plt, hdl_1_tp, hdl_2_tp, hdl_3_tp, hdl_4_tp, hdl_5_tp, hdl_6_tp, hdl_1_alb, hdl_1_alb_value, hdl_2_alb, hdl_2_alb_value, "
            sql = sql & vbLf & " hdl_3_alb, hdl_3_alb_value, hdl_4_alb, hdl_4_alb_value, hdl_5_alb, hdl_5_alb_value, hdl_6_alb, hdl_6_alb_value, hdl_1_glu, hdl_2_glu, hdl_3_glu, hdl_4_glu, hdl_5_glu, "
            sql = sql & vbLf & " hdl_6_glu, hdl_1_bun, hdl_2_bun, hdl_3_bun, hdl_4_bun, hdl_5_bun, hdl_6_bun, hdl_1_cre, hdl_1_cre_value, hdl_2_cre, hdl_2_cre_value, hdl_3_cre, hdl_3_cre_value, hdl_4_cre, "
            sql = sql & vbLf & " hdl_4_cre_value, hdl_5_cre, hdl_5_cre_value, hdl_6_cre, hdl_6_cre_value, hdl_1_ua, hdl_2_ua, hdl_3_ua, hdl_4_ua, hdl_5_ua, hdl_6_ua, hdl_1_na, hdl_2_na, hdl_3_na, hdl_4_na, "
            sql = sql & vbLf & " hdl_5_na, hdl_6_na, hdl_1_K, hdl_2_k, hdl_3_k, hdl_4_k, hdl_5_k, hdl_6_k, hdl_1_cap, hdl_1_ca_date, hdl_1_p_date, hdl_1_ca_value, hdl_1_p_value, hdl_2_cap, hdl_2_ca_date, "
            sql = sql & vbLf & " hdl_2_p_date, hdl_2_ca_value, hdl_2_p_value, hdl_3_cap, hdl_3_ca_date , hdl_3_p_date, hdl_3_ca_value, hdl_3_p_value, hdl_4_cap, hdl_4_ca_date, hdl_4_p_date, hdl_4_ca_value, "
            sql = sql & vbLf & " hdl_4_p_value, hdl_5_cap, hdl_5_ca_date, hdl_5_p_date, hdl_5_ca_value, hdl_5_p_value, hdl_6_cap, hdl_6_ca_date, hdl_6_p_date, hdl_6_ca_value, hdl_6_p_value, hdl_1_tibc, "
            sql = sql & vbLf & " hdl_2_tibc, hdl_3_tibc, hdl_4_tibc, hdl_5_tibc, hdl_6_tibc, hdl_1_fe, hdl_2_fe, hdl_3_fe, hdl_4_fe, hdl_5_fe, hdl_6_fe, hdl_1_ferritin, hdl_2_ferritin, hdl_3_ferritin, "
            sql = sql & vbLf & " hdl_4_ferritin, hdl_5_ferritin, hdl_6_ferritin, hdl_1_pth, hdl_2_pth, hdl_3_pth, hdl_4_pth, hdl_5_pth, hdl_6_pth, hdl_1_hba1c, hdl_2_hba1c, hdl_3_hba1c, hdl_4_hba1c, "
            sql = sql & vbLf & " hdl_5_hba1c, hdl_6_hba1c, hdl_1_chestpa, hdl_2_chestpa, hdl_3_chestpa, hdl_4_chestpa, hdl_5_chestpa, hdl_6_chestpa, hdl_hbsag, hdl_hbsag_month, hdl_hbsab, hdl_hbsab_month, "
            sql = sql & vbLf & " hdl_hcvab, hdl_hcvab_month, hdl_ekg, hdl_ekg_month, hdl_1_hdrug, hdl_1_hdrug_date, hdl_2_hdrug, hdl_2_hdrug_date, hdl_3_hdrug, hdl_3_hdrug_date, hdl_4_hdrug, hdl_4_hdrug_date, "
            sql = sql & vbLf & " hdl_5_hdrug, hdl_5_hdrug_date, hdl_6_hdrug, hdl_6_hdrug_date, hdl_count, hdl_lab_satisfy, hdl_ap_satisfy, hdl_cap_satisfy, hdl_lab_implement, hdl_hb_satisfy, hdl_hdrug_satisfy, "
            ' These audit columns are filled by fixed values on the VALUES side, not from the
            ' record, except for the Etc fields.
            sql = sql & vbLf & " hdl_dc, hdl_inuser, hdl_upuser, hdl_dcuser, hdl_indate, hdl_update, hdl_dcdate, hdl_etc1, hdl_etc2, hdl_etc3, hdl_etc4, hdl_etc5 ) "
            sql = sql & vbLf & " VALUES ( "
            ' hdl_auto is sent as NULL, so this method does not choose the id. Nothing reads the
            ' new id back, and the passed record keeps Auto = 0 after the call. Saving the same
            ' object again takes the insert path again.
            sql = sql & vbLf & " NULL, '" & SqlText(hdlR.Saup) & "', '" & SqlText(hdlR.Year) & "', '" & SqlText(hdlR.Weibgu) & "', '" & SqlText(hdlR.Chart) & "', '" & SqlText(hdlR.Jinchal) & "', '" & SqlText(hdlR.docName) & "', '" & SqlText(hdlR.docMeonheo) & "', '" & SqlText(hdlR.Suname) & "', '" & SqlText(hdlR.Sex) & "', '" & SqlText(hdlR.birthDay) & "', '" & SqlText(hdlR.Ibymd) & "', '" & SqlText(hdlR.skCode) & "', "
            ' Strings are quoted and escaped while counts are not. Each value must stay in the
            ' same position as its column in the list above.
            sql = sql & vbLf & " '" & SqlText(hdlR.skName) & "', '" & SqlText(hdlR.hosGubun) & "', '" & SqlText(hdlR.Status) & "', '" & SqlText(hdlR.Gubun(1)) & "', " & hdlR.Count(1) & ", '" & SqlText(hdlR.Gubun(2)) & "', " & hdlR.Count(2) & ", '" & SqlText(hdlR.Gubun(3)) & "', " & hdlR.Count(3) & ", "
            sql = sql & vbLf & " '" & SqlText(hdlR.Gubun(4)) & "', " & hdlR.Count(4) & ", '" & SqlText(hdlR.Gubun(5)) & "', " & hdlR.Count(5) & ", '" & SqlText(hdlR.Gubun(6)) & "', " & hdlR.Count(6) & ", '" & SqlText(hdlR.First1) & "', '" & SqlText(hdlR.Firstymd1) & "', '" & SqlText(hdlR.First2) & "', '" & SqlText(hdlR.Firstymd2) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Cause) & "', '" & SqlText(hdlR.Heart) & "', '" & SqlText(hdlR.he_skCode) & "', '" & SqlText(hdlR.he_skName) & "', '" & SqlText(hdlR.he_Gubun(1)) & "', '" & SqlText(hdlR.he_Gubun(2)) & "', '" & SqlText(hdlR.he_Gubun(3)) & "', '" & SqlText(hdlR.he_Gubun(4)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Brain) & "', '" & SqlText(hdlR.br_skCode) & "', '" & SqlText(hdlR.br_skName) & "', '" & SqlText(hdlR.br_Gubun) & "', '" & SqlText(hdlR.Liver) & "', '" & SqlText(hdlR.li_skCode) & "', '" & SqlText(hdlR.li_skName) & "', '" & SqlText(hdlR.li_Gubun) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Stomach) & "', '" & SqlText(hdlR.st_skCode) & "', '" & SqlText(hdlR.st_skName) & "', '" & SqlText(hdlR.st_Gubun) & "', '" & SqlText(hdlR.Lungs) & "', '" & SqlText(hdlR.lu_skCode) & "', '" & SqlText(hdlR.lu_skName) & "', '" & SqlText(hdlR.lu_Gubun) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Tumor) & "', '" & SqlText(hdlR.tu_skCode) & "', '" & SqlText(hdlR.tu_skName) & "', '" & SqlText(hdlR.tu_Gubun) & "', '" & SqlText(hdlR.Diabetic) & "', '" & SqlText(hdlR.di_skCode) & "', '" & SqlText(hdlR.di_skName) & "', '" & SqlText(hdlR.di_Gubun) & "', "
            ' Height and the weights are written without quotes, so the culture decimal rule
            ' applies here too.
            sql = sql & vbLf & " '" & SqlText(hdlR.Disability) & "', '" & SqlText(hdlR.disType) & "',  " & hdlR.Height & ", '" & SqlText(hdlR.wg_Check(1)) & "', " & hdlR.before_Weight(1) & ", " & hdlR.after_Weight(1) & ", '" & SqlText(hdlR.wg_Check(2)) & "', "
            sql = sql & vbLf & " " & hdlR.before_Weight(2) & ", " & hdlR.after_Weight(2) & ", '" & SqlText(hdlR.wg_Check(3)) & "', " & hdlR.before_Weight(3) & ", " & hdlR.after_Weight(3) & ", '" & SqlText(hdlR.wg_Check(4)) & "', " & hdlR.before_Weight(4) & ", "
            sql = sql & vbLf & " " & hdlR.after_Weight(4) & ", '" & SqlText(hdlR.wg_Check(5)) & "', " & hdlR.before_Weight(5) & ", " & hdlR.after_Weight(5) & ", '" & SqlText(hdlR.wg_Check(6)) & "', " & hdlR.before_Weight(6) & ", " & hdlR.after_Weight(6) & ", "
            sql = sql & vbLf & " '" & SqlText(hdlR.Appropriate(1)) & "', '" & SqlText(hdlR.ap_Date(1)) & "', " & hdlR.ap_Value1(1) & ", " & hdlR.ap_Value2(1) & ", '" & SqlText(hdlR.Appropriate(2)) & "', '" & SqlText(hdlR.ap_Date(2)) & "', " & hdlR.ap_Value1(2) & ", "
            sql = sql & vbLf & " " & hdlR.ap_Value2(2) & ", '" & SqlText(hdlR.Appropriate(3)) & "', '" & SqlText(hdlR.ap_Date(3)) & "', " & hdlR.ap_Value1(3) & ", " & hdlR.ap_Value2(3) & ", '" & SqlText(hdlR.Appropriate(4)) & "', '" & SqlText(hdlR.ap_Date(4)) & "', "
            sql = sql & vbLf & " " & hdlR.ap_Value1(4) & ", " & hdlR.ap_Value2(4) & ", '" & SqlText(hdlR.Appropriate(5)) & "', '" & SqlText(hdlR.ap_Date(5)) & "', " & hdlR.ap_Value1(5) & ", " & hdlR.ap_Value2(5) & ", '" & SqlText(hdlR.Appropriate(6)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.ap_Date(6)) & "', " & hdlR.ap_Value1(6) & ", " & hdlR.ap_Value2(6) & ", '" & SqlText(hdlR.Vas_1(1)) & "', '" & SqlText(hdlR.Vas_1_1(1)) & "', '" & SqlText(hdlR.Vas_2(1)) & "', '" & SqlText(hdlR.Vas_2_1(1)) & "', '" & SqlText(hdlR.Vas_3(1)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Vas_3_1(1)) & "', '" & SqlText(hdlR.Vas_1(2)) & "', '" & SqlText(hdlR.Vas_1_1(2)) & "', '" & SqlText(hdlR.Vas_2(2)) & "', '" & SqlText(hdlR.Vas_2_1(2)) & "', '" & SqlText(hdlR.Vas_3(2)) & "', '" & SqlText(hdlR.Vas_3_1(2)) & "', '" & SqlText(hdlR.Vas_1(3)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Vas_1_1(3)) & "', '" & SqlText(hdlR.Vas_2(3)) & "', '" & SqlText(hdlR.Vas_2_1(3)) & "', '" & SqlText(hdlR.Vas_3(3)) & "', '" & SqlText(hdlR.Vas_3_1(3)) & "', '" & SqlText(hdlR.Vas_1(4)) & "', '" & SqlText(hdlR.Vas_1_1(4)) & "', '" & SqlText(hdlR.Vas_2(4)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Vas_2_1(4)) & "', '" & SqlText(hdlR.Vas_3(4)) & "', '" & SqlText(hdlR.Vas_3_1(4)) & "', '" & SqlText(hdlR.Vas_1(5)) & "', '" & SqlText(hdlR.Vas_1_1(5)) & "', '" & SqlText(hdlR.Vas_2(5)) & "', '" & SqlText(hdlR.Vas_2_1(5)) & "', '" & SqlText(hdlR.Vas_3(5)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Vas_3_1(5)) & "', '" & SqlText(hdlR.Vas_1(6)) & "', '" & SqlText(hdlR.Vas_1_1(6)) & "', '" & SqlText(hdlR.Vas_2(6)) & "', '" & SqlText(hdlR.Vas_2_1(6)) & "', '" & SqlText(hdlR.Vas_3(6)) & "', '" & SqlText(hdlR.Vas_3_1(6)) & "', '" & SqlText(hdlR.Hb(1)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.hb_Date(1)) & "', " & hdlR.hb_Value(1) & ", '" & SqlText(hdlR.Hb(2)) & "', '" & SqlText(hdlR.hb_Date(2)) & "', " & hdlR.hb_Value(2) & ", '" & SqlText(hdlR.Hb(3)) & "', '" & SqlText(hdlR.hb_Date(3)) & "', " & hdlR.hb_Value(3) & ", "
            sql = sql & vbLf & " '" & SqlText(hdlR.Hb(4)) & "', '" & SqlText(hdlR.hb_Date(4)) & "', " & hdlR.hb_Value(4) & ", '" & SqlText(hdlR.Hb(5)) & "', '" & SqlText(hdlR.hb_Date(5)) & "', " & hdlR.hb_Value(5) & ", '" & SqlText(hdlR.Hb(6)) & "', '" & SqlText(hdlR.hb_Date(6)) & "', " & hdlR.hb_Value(6) & ", "
            sql = sql & vbLf & " '" & SqlText(hdlR.Plt(1)) & "', '" & SqlText(hdlR.Plt(2)) & "', '" & SqlText(hdlR.Plt(3)) & "', '" & SqlText(hdlR.Plt(4)) & "', '" & SqlText(hdlR.Plt(5)) & "', '" & SqlText(hdlR.Plt(6)) & "', '" & SqlText(hdlR.Tp(1)) & "', '" & SqlText(hdlR.Tp(2)) & "', '" & SqlText(hdlR.Tp(3)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Tp(4)) & "', '" & SqlText(hdlR.Tp(5)) & "', '" & SqlText(hdlR.Tp(6)) & "', '" & SqlText(hdlR.Alb(1)) & "', " & hdlR.alb_Value(1) & ", '" & SqlText(hdlR.Alb(2)) & "', " & hdlR.alb_Value(2) & ", '" & SqlText(hdlR.Alb(3)) & "', " & hdlR.alb_Value(3) & ","
            sql = sql & vbLf & " '" & SqlText(hdlR.Alb(4)) & "', " & hdlR.alb_Value(4) & ", '" & SqlText(hdlR.Alb(5)) & "', " & hdlR.alb_Value(5) & ", '" & SqlText(hdlR.Alb(6)) & "', " & hdlR.alb_Value(6) & ", '" & SqlText(hdlR.Glu(1)) & "', '" & SqlText(hdlR.Glu(2)) & "', '" & SqlText(hdlR.Glu(3)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Glu(4)) & "', '" & SqlText(hdlR.Glu(5)) & "', '" & SqlText(hdlR.Glu(6)) & "', '" & SqlText(hdlR.Bun(1)) & "', '" & SqlText(hdlR.Bun(2)) & "', '" & SqlText(hdlR.Bun(3)) & "', '" & SqlText(hdlR.Bun(4)) & "', '" & SqlText(hdlR.Bun(5)) & "', '" & SqlText(hdlR.Bun(6)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Cre(1)) & "', " & hdlR.cre_Value(1) & ", '" & SqlText(hdlR.Cre(2)) & "', " & hdlR.cre_Value(2) & ", '" & SqlText(hdlR.Cre(3)) & "', " & hdlR.cre_Value(3) & ", '" & SqlText(hdlR.Cre(4)) & "', " & hdlR.cre_Value(4) & ", "
            sql = sql & vbLf & " '" & SqlText(hdlR.Cre(5)) & "', " & hdlR.cre_Value(5) & ", '" & SqlText(hdlR.Cre(6)) & "', " & hdlR.cre_Value(6) & ", '" & SqlText(hdlR.Ua(1)) & "', '" & SqlText(hdlR.Ua(2)) & "', '" & SqlText(hdlR.Ua(3)) & "', '" & SqlText(hdlR.Ua(4)) & "', '" & SqlText(hdlR.Ua(5)) & "', '" & SqlText(hdlR.Ua(6)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Na(1)) & "', '" & SqlText(hdlR.Na(2)) & "', '" & SqlText(hdlR.Na(3)) & "', '" & SqlText(hdlR.Na(4)) & "', '" & SqlText(hdlR.Na(5)) & "', '" & SqlText(hdlR.Na(6)) & "', '" & SqlText(hdlR.K(1)) & "', '" & SqlText(hdlR.K(2)) & "', '" & SqlText(hdlR.K(3)) & "', '" & SqlText(hdlR.K(4)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.K(5)) & "', '" & SqlText(hdlR.K(6)) & "', '" & SqlText(hdlR.CaP(1)) & "', '" & SqlText(hdlR.ca_Date(1)) & "', '" & SqlText(hdlR.p_Date(1)) & "', " & hdlR.ca_Value(1) & ", " & hdlR.p_Value(1) & ", '" & SqlText(hdlR.CaP(2)) & "', '" & SqlText(hdlR.ca_Date(2)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.p_Date(2)) & "', " & hdlR.ca_Value(2) & ", " & hdlR.p_Value(2) & ", '" & SqlText(hdlR.CaP(3)) & "', '" & SqlText(hdlR.ca_Date(3)) & "', '" & SqlText(hdlR.p_Date(3)) & "', " & hdlR.ca_Value(3) & ", " & hdlR.p_Value(3) & ", "
            sql = sql & vbLf & " '" & SqlText(hdlR.CaP(4)) & "', '" & SqlText(hdlR.ca_Date(4)) & "', '" & SqlText(hdlR.p_Date(4)) & "', " & hdlR.ca_Value(4) & ", " & hdlR.p_Value(4) & ", '" & SqlText(hdlR.CaP(5)) & "', '" & SqlText(hdlR.ca_Date(5)) & "', '" & SqlText(hdlR.p_Date(5)) & "', "
            sql = sql & vbLf & " " & hdlR.ca_Value(5) & ", " & hdlR.p_Value(5) & ", '" & SqlText(hdlR.CaP(6)) & "', '" & SqlText(hdlR.ca_Date(6)) & "', '" & SqlText(hdlR.p_Date(6)) & "', " & hdlR.ca_Value(6) & ", " & hdlR.p_Value(6) & ", '" & SqlText(hdlR.Tibc(1)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Tibc(2)) & "', '" & SqlText(hdlR.Tibc(3)) & "', '" & SqlText(hdlR.Tibc(4)) & "', '" & SqlText(hdlR.Tibc(5)) & "', '" & SqlText(hdlR.Tibc(6)) & "', '" & SqlText(hdlR.Fe(1)) & "', '" & SqlText(hdlR.Fe(2)) & "', '" & SqlText(hdlR.Fe(3)) & "', '" & SqlText(hdlR.Fe(4)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Fe(5)) & "', '" & SqlText(hdlR.Fe(6)) & "', '" & SqlText(hdlR.Ferritin(1)) & "', '" & SqlText(hdlR.Ferritin(2)) & "', '" & SqlText(hdlR.Ferritin(3)) & "', '" & SqlText(hdlR.Ferritin(4)) & "', '" & SqlText(hdlR.Ferritin(5)) & "', '" & SqlText(hdlR.Ferritin(6)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Pth(1)) & "', '" & SqlText(hdlR.Pth(2)) & "', '" & SqlText(hdlR.Pth(3)) & "', '" & SqlText(hdlR.Pth(4)) & "', '" & SqlText(hdlR.Pth(5)) & "', '" & SqlText(hdlR.Pth(6)) & "', '" & SqlText(hdlR.HbA1c(1)) & "', '" & SqlText(hdlR.HbA1c(2)) & "', '" & SqlText(hdlR.HbA1c(3)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.HbA1c(4)) & "', '" & SqlText(hdlR.HbA1c(5)) & "', '" & SqlText(hdlR.HbA1c(6)) & "', '" & SqlText(hdlR.ChestPA(1)) & "', '" & SqlText(hdlR.ChestPA(2)) & "', '" & SqlText(hdlR.ChestPA(3)) & "', '" & SqlText(hdlR.ChestPA(4)) & "', '" & SqlText(hdlR.ChestPA(5)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.ChestPA(6)) & "', '" & SqlText(hdlR.HBsAg) & "', '" & SqlText(hdlR.hbsag_Month) & "', '" & SqlText(hdlR.HBsAb) & "', '" & SqlText(hdlR.hbsab_Month) & "', '" & SqlText(hdlR.HCVAb) & "', '" & SqlText(hdlR.hcvab_Month) & "', '" & SqlText(hdlR.EKG) & "', '" & SqlText(hdlR.ekg_Month) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.HDrug(1)) & "', '" & SqlText(hdlR.hdrug_Date(1)) & "', '" & SqlText(hdlR.HDrug(2)) & "', '" & SqlText(hdlR.hdrug_Date(2)) & "', '" & SqlText(hdlR.HDrug(3)) & "', '" & SqlText(hdlR.hdrug_Date(3)) & "', '" & SqlText(hdlR.HDrug(4)) & "', '" & SqlText(hdlR.hdrug_Date(4)) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.HDrug(5)) & "', '" & SqlText(hdlR.hdrug_Date(5)) & "', '" & SqlText(hdlR.HDrug(6)) & "', '" & SqlText(hdlR.hdrug_Date(6)) & "', " & hdlR.Counts & ", " & hdlR.lab_Satisfy & ", '" & SqlText(hdlR.ap_Satisfy) & "', '" & SqlText(hdlR.cap_Satisfy) & "', "
            ' A new row starts with hdl_dc '0', hdl_inuser set to the current USERNAME, and
            ' hdl_indate set to the server time. The upuser, dcuser, update and dcdate fields are
            ' written as empty text, not NULL.
            sql = sql & vbLf & " '" & SqlText(hdlR.lab_Implement) & "', '" & SqlText(hdlR.hb_Satisfy) & "', '" & SqlText(hdlR.hdrug_Satisfy) & "', '0', '" & SqlText(pelnodexModCommon.modCommon.USERNAME) & "', '', '', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '', '', '" & SqlText(hdlR.Etc1) & "', "
            sql = sql & vbLf & " '" & SqlText(hdlR.Etc2) & "', '" & SqlText(hdlR.Etc3) & "', '" & SqlText(hdlR.Etc4) & "', '" & SqlText(hdlR.Etc5) & "' ) "
            pelnodexModCommon.modCommon.My_EXECUTE(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
        End If
        ' This only clears the local reference. The caller's object is unchanged and still holds
        ' all the values just saved.
        hdlR = Nothing
    End Sub

    ''' <summary>
    ''' Finds the hdl_auto of a row whose hdl_dc is not '1' for the given saup, weibgu, chart and year
    ''' (a survey of another year is not this year's). The values are passed as parameters, not put
    ''' into the text.
    ''' </summary>
    Public Function hdlAutoSeek(saup As String, weibgu As String, chart As String, year As String) As Double
        Dim sql As String
        sql = " SELECT hdl_auto FROM hemodialysislist 
    WHERE hdl_saup = @Saup 
    AND hdl_weibgu = @Weibgu 
    AND hdl_chart = @Chart 
    AND hdl_year = @Year 
    AND hdl_dc <> '1' "
        ' The anonymous object supplies properties named saup, weibgu, chart and year, which are bound
        ' to @Saup, @Weibgu, @Chart and @Year.
        Return pelnodexModCommon.modCommon.DpQueryFirst(Of Double)(pelnodexModCommon.modCommon.myCon, sql, New With {saup, weibgu, chart, year}, "cs2002")
    End Function


    ''' <summary>
    ''' Only trims outer spaces. Trim(Nothing) returns "", so Nothing in gives "" out.
    ''' </summary>
    Public Function skCodeMake(oskCode As String) As String
        Dim skCode As String
        skCode = Trim(oskCode)

        Return skCode
    End Function

    ''' <summary>
    ''' Splits text into single characters, one per slot, starting at slot 1 so that slot i holds
    ''' character i. For example, "AB" gives {Nothing, "A", "B"}. Both Nothing and "" give a
    ''' one-slot array holding Nothing, never Nothing itself.
    ''' </summary>
    Public Function stringToArray(arrString As String) As String()

        '210427 1글자씩 잘라 array로 만든다.
        Dim arrLength As Integer = Len(arrString)
        ' The array stays Nothing until the ReDim below, so the function never returns Nothing.
        Dim returnArray() As String
        Dim i As Integer

        returnArray = Nothing
        ' ReDim on a Nothing array creates arrLength + 1 slots, numbered 0 to arrLength.
        ' Len(Nothing) is 0, which leaves just slot 0.
        ReDim Preserve returnArray(arrLength)

        ' When arrLength is 0, this loop runs zero times and slot 0 stays Nothing.
        For i = 1 To arrLength

            ' Mid counts from 1, so character position and slot number match, and slot 0 never
            ' gets a value.
            returnArray(i) = Mid(arrString, i, 1)
        Next

        Return returnArray

    End Function

    ''' <summary>
    ''' Looks up one base row by saup, year, gubun and code. On a match it fills ohdbR from the row
    ''' and returns True. Otherwise it returns False and leaves ohdbR exactly as the caller passed
    ''' it.
    ''' </summary>
    Public Function hdbReadFromCode(saup As String, year As String, gubun As String, code As String, ByRef ohdbR As HemoDialysisBaseRecord) As Boolean
        Dim sql As String
        ' All four keys are escaped and quoted, so Nothing is sent as '' and matches only rows
        ' whose key is empty text.
        sql = String.Format(" SELECT * FROM hemodialysisbase 
    WHERE hdb_saup = '{0}' 
    And hdb_year = '{1}' 
    And hdb_gubun = '{2}' 
    And hdb_code = '{3}' ", SqlText(saup), SqlText(year), SqlText(gubun), SqlText(code))

        Using rs = pelnodexModCommon.modCommon.My_Reader(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
            If rs.Read = True Then
                ' Only the first matching row is used.
                ohdbR = New HemoDialysisBaseRecord(rs)
                Return True
            Else
                Return False
            End If
        End Using
    End Function

    ''' <summary>
    ''' Writes one base row with REPLACE INTO. Whether an existing row with the same saup, year,
    ''' gubun and code is replaced or kept beside the new one depends on the table's unique keys.
    ''' Day, workDay and onlyDay go in without quotes; the other fields are quoted text.
    ''' </summary>
    Public Sub hdbTableInsert(ohdbR As HemoDialysisBaseRecord)
        Dim hdbR As HemoDialysisBaseRecord
        Dim sql As String
        hdbR = ohdbR

        sql = " REPLACE INTO hemodialysisbase "
        sql = sql & " ( hdb_saup, hdb_year, hdb_gubun, hdb_code, hdb_name, hdb_day, hdb_workday, hdb_only, hdb_onlyday, hdb_etc1, hdb_etc2, hdb_etc3, hdb_etc4, hdb_etc5 ) "
        sql = sql & " VALUES ( "
        ' Day, workDay and onlyDay are concatenated as numbers, so under the culture decimal rule
        ' a fractional value needs '.' as its decimal sign.
        sql = sql & " '" & SqlText(hdbR.Saup) & "', '" & SqlText(hdbR.Year) & "', '" & SqlText(hdbR.Gubun) & "', '" & SqlText(hdbR.Code) & "', '" & SqlText(hdbR.Name) & "', " & hdbR.Day & ", " & hdbR.workDay & ", '" & SqlText(hdbR.Only) & "', " & hdbR.onlyDay & ", "
        sql = sql & " '" & SqlText(hdbR.Etc1) & "', '" & SqlText(hdbR.Etc2) & "', '" & SqlText(hdbR.Etc3) & "', '" & SqlText(hdbR.Etc4) & "', '" & SqlText(hdbR.Etc5) & "' ) "

        pelnodexModCommon.modCommon.My_EXECUTE(pelnodexModCommon.modCommon.myCon, sql, pelnodexModCommon.modCommon.WSREC.DBDir)
        ' Clears only the local reference. The caller's record is left as it was.
        hdbR = Nothing
    End Sub

    ''' <summary>
    ''' Maps a lab name to code text for use in SQL. The match ignores Latin letter case through
    ''' UCase, so "hb", "Hb" and "HB" all give the same code. Any name not listed returns "".
    ''' </summary>
    Public Function labCodeSeek(labName As String) As String
        Dim labName2 As String = UCase(labName)
        Dim labCode As String

        Select Case labName2
            Case "HB"
                labCode = "D0002050"
            Case "PLT"
                labCode = "D0002070"
            Case "TP"
                labCode = "D1840"
            Case "ALB"
                labCode = "D1880"
            Case "GLU"
                labCode = "D3022"
            Case "BUN"
                labCode = "D2300"
            ' The key is "CREA", while the record field is named Cre. "CRE" falls to Case Else and
            ' returns "".
            Case "CREA"
                labCode = "D2280"
            Case "UA"
                labCode = "D2310"
            Case "NA"
                labCode = "D2800020"
            Case "K"
                labCode = "D2800060"
            ' CAP returns an already quoted, comma-separated list with spaces around it, while
            ' most cases return one bare code. A caller must handle both shapes: a single code
            ' still needs its own quotes, and this list must not be quoted again.
            Case "CAP"
                labCode = " 'D280004', 'D280005' "
            Case "TIBC"
                labCode = "D0521040"
            Case "FE"
                labCode = "D0521030"
            Case "FERRITIN"
                labCode = "D0522010"
            Case "PTH"
                labCode = "D5020010"
            Case "HBA1C"
                labCode = "D3061"
            Case "CHESTPA"
                labCode = "G2101"
            Case "HBSAG"
                labCode = "D7001"
            Case "HBSAB"
                labCode = "D7002"
            Case "HCVAB"
                labCode = "D7026"
            Case "EKG"
                labCode = "E6541"
            ' This Hangul key is matched exactly, since UCase leaves Hangul unchanged. It returns
            ' a quoted list of three codes, shaped like the CAP case.
            Case "투석일수"
                labCode = " 'O7020', 'O9992', 'O9993' "
            ' An unknown name yields "". A caller that puts this into SQL unchecked gets an empty
            ' code.
            Case Else
                labCode = ""
        End Select
        Return labCode
    End Function

    ''' <summary>
    ''' Resets every field of the passed object in place. The object is a class instance, so the
    ''' caller sees the change. Fields become "" and not Nothing, so later string checks against ""
    ''' succeed.
    ''' </summary>
    Public Sub LrRecordClear(lrR As LabResultRecord)
        lrR.labCode = ""            '206070 LA5204
        lrR.labName = ""            '혈색소(Hb)
        lrR.ysCode = ""             'hbyang
        lrR.Chk = ""                '학습
        lrR.Ymd = ""                '210101
        lrR.Values = ""             '13.2
        lrR.Ymd2 = ""               '210106
        lrR.Chk2 = ""               '학습
        lrR.Values2 = ""            '13.5
        lrR.reultValue = ""         '13.2 or 113/55 or ""
    End Sub

End Module
