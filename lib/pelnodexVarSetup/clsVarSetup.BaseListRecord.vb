Imports System.Reflection
Imports pelnodexModCommon

Namespace pelnodexVarSetup

    Partial Public Class clsVarSetup

        ''' <summary>Where a setting lives in the baselist table: its (bl_gubun, bl_code), the column holding the
        ''' value (bl_myung unless named) and, for a flag, the value meaning on (a flag without one is on when
        ''' the row exists). A group's gubun is the group's name unless its field carries this attribute.</summary>
        <AttributeUsage(AttributeTargets.Field)>
        Public Class BaseListKey
            Inherits Attribute
            ''' <summary>
            ''' For a group field, Fill passes this on as the default gubun for the group's own
            ''' fields.
            ''' </summary>
            Public ReadOnly Gubun As String
            ''' <summary>
            ''' When this is Nothing, Fill uses the code handed down by the parent group's key, or
            ''' else the field's own name, as bl_code.
            ''' </summary>
            Public ReadOnly Code As String
            ''' <summary>
            ''' Fill reads this column of the row as text; the value "bl_encdata" also makes Fill
            ''' decrypt the text with DecryptValue before storing it.
            ''' </summary>
            Public Column As String = "bl_myung"
            ''' <summary>
            ''' Fill compares this only for Boolean fields: with OnValue "Y", a row whose column
            ''' holds "N" or nothing gives False.
            ''' </summary>
            Public OnValue As String = Nothing
            ''' <summary>
            ''' Only the gubun is required. Group fields such as 기간 give just a gubun, so their
            ''' members keep their own names as codes.
            ''' </summary>
            Public Sub New(gubun As String, Optional code As String = Nothing)
                Me.Gubun = gubun
                Me.Code = code
            End Sub
        End Class

        ''' <summary>The settings kept in baselist, read at once by Load (modCommon.BaseListDataRead) into BaseListR.
        ''' Each Boolean, String, Integer and Double field of a group is read from the row (group, field name)
        ''' or the row its BaseListKey names; the lists, colours and dictionaries are read by Load itself.</summary>
        Public Class BaseListRecord

            ''' <summary>
            ''' Fill walks only fields, so Load never sets these properties.
            ''' </summary>
            Public Class VitalStandard
                Public Property BloodPressureHighMax As String
                Public Property BloodPressureHighMin As String
                Public Property BloodPressureLowMax As String
                Public Property BloodPressureLowMin As String
                Public Property PulseMax As String
                Public Property PulseMin As String
                Public Property RespirationMax As String
                Public Property RespirationMin As String
                Public Property WeightMax As String
                Public Property WeightMin As String
                Public Property HeightMax As String
                Public Property HeightMin As String
                Public Property BodyTempMax As String
                Public Property BodyTempMin As String
                Public Property BMIMax As String
                Public Property BMIMin As String
                Public Property BSTMax As String
                Public Property BSTMin As String
                Public Property SPO2Max As String
                Public Property SPO2Min As String
                Public Property InTakeMax As String
                Public Property InTakeMin As String
                Public Property UrineMax As String
                Public Property UrineMin As String
                Public Property StoolsMax As String
                Public Property StoolsMin As String
                Public Property TotalFluidsMax As String
                Public Property TotalFluidsMin As String
                Public Property BloodMax As String
                Public Property BloodMin As String
                Public Property AspirationMax As String
                Public Property AspirationMin As String
                Public Property DrainageMax As String
                Public Property DrainageMin As String
                Public Property VomitusMax As String
                Public Property VomitusMin As String
            End Class

            ' ---- top level ----
            <BaseListKey("병동", "전송간호기록")> Public 전송간호기록 As Boolean
            ''' <summary>
            ''' Fill gives no OnValue here, so the flag is True whenever the row (검사실, 채혈시검체크)
            ''' exists, whatever its bl_myung holds.
            ''' </summary>
            <BaseListKey("검사실", "채혈시검체크")> Public 채혈시검체크 As Boolean
            ''' <summary>Patient states 1-10 (gubun "11", code = slot) and their colours (bl_etc1 "R,G,B").</summary>
            Public PStateArr As String()
            ''' <summary>
            ''' Fill skips arrays, so Load fills both arrays. They run from index 1 to 10, and slot
            ''' 0 stays empty.
            ''' </summary>
            Public PStateColors As Color()
            ''' <summary>Ward code display option (the code of the 병동표시설정 row; 0 when none).</summary>
            Public bsCodeDisp As Integer
            ''' <summary>The program icon (the PNG in bl_blob of the row ("icon", "")).</summary>
            Public Icon As Icon

            ''' <summary>
            ''' Fill reaches this group through the 병동 field and reads each Boolean from the row
            ''' (병동, field name).
            ''' </summary>
            Public Class 병동Group
                ''' <summary>
                ''' None of these has a BaseListKey, so each is True when its row exists, for
                ''' example (병동, 정렬기준시간), and False otherwise.
                ''' </summary>
                Public 간호시간순서NDE, 정렬기준시간, 수술일자표시, 채혈바코드만출력, 바코드외용출력, kardex이전과거력보기,
                       간호묶음스테이션적용, 간호묶음세트사용, WorkList전체검사코드, 병동퇴원, 병동부터퇴원진행, 지시오더액팅,
                       용법액팅기본시간적용 As Boolean
                ''' <summary>The saved order sheet order (gubun 신병동_처방순서): code → (position, 구분).</summary>
                Public 처방순서 As New Dictionary(Of String, 처방순서Item)
                ''' <summary>The default order: the order-sheet section codes (kt 0100-1500) with their names as 구분.</summary>
                Public ReadOnly Property GetBaseDict_처방순서 As Dictionary(Of String, String)
                    Get
                        ' The property queries the database on every read and caches nothing.
                        Dim dic As New Dictionary(Of String, String)
                        ' Only codes of the form xx00 from 0100 to 1500 pass. For example, 0700
                        ' gives key "07", while 0710 fails the MID test and 1600 fails the upper
                        ' bound.
                        For Each r As DataRow In My_SELECT(myCon, "SELECT LEFT(kt_code, 2) hcode, kt_myung FROM kt WHERE kt_code >= '0100' AND kt_code <= '1500' AND MID(kt_code, 3, 2) = '00' ORDER BY kt_code", WSREC.DBDir).Rows
                            dic(r(0).ToString()) = r(1).ToString()
                        Next
                        Return dic
                    End Get
                End Property
            End Class
            ''' <summary>
            ''' Load sets Gubun from bl_myung and Index from bl_etc1 through Val.
            ''' </summary>
            Public Class 처방순서Item
                Public Index As Integer
                Public Gubun As String
            End Class
            ''' <summary>
            ''' Every group field is created with New because Fill fills the existing instance in
            ''' place. A field left as Nothing would make the recursive Fill call GetType on
            ''' Nothing.
            ''' </summary>
            Public 병동 As New 병동Group

            ''' <summary>
            ''' Unkeyed fields here read rows of gubun 지원실. The keyed ones read rows of gubun JW
            ''' instead.
            ''' </summary>
            Public Class 지원실Group
                <BaseListKey("JW", "y_마약향정간호사사인")> Public 마약향정간호사사인 As Boolean
                Public PACS구분 As String
                ''' <summary>
                ''' This String takes the bl_myung of the row (JW, m_타이틀), or "" when the row is
                ''' missing.
                ''' </summary>
                <BaseListKey("JW", "m_타이틀")> Public 물리치료실타이틀 As String
                <BaseListKey("JW", "m_1")> Public 물리치료완료 As Boolean
                ''' <summary>
                ''' Underscored names are used verbatim as codes, for example (지원실, 검사실_결과치자동저장X).
                ''' </summary>
                Public 방사선실_처리데이터만보기, 출력_포트변환사용안함, 검사실_위탁검사저장리스트완료, 약국_삭제메세지모두전송,
                       검사실_결과치자동저장X, 검사실_저장시검자동체크, 검사실_검사결과사유입력, 검사실_결과치방향표시우측표시,
                       검사실_검사완료전송X, 검사실_위탁검사자동채혈, 물리치료실_환자리스트시간표시안함, 물리치료실_접수시간변경사용,
                       물리치료실_선별급여사용, 방사선실_촬영완료전송X As Boolean
                ''' <summary>
                ''' Fill would default these fields to gubun 대기자, but every field carries its own
                ''' key with gubun 지원실.
                ''' </summary>
                Public Class 대기자Group
                    <BaseListKey("지원실", "대기자_주사실")> Public 주사실 As Boolean
                    <BaseListKey("지원실", "대기자_물리치료실")> Public 물리치료실 As Boolean
                    <BaseListKey("지원실", "대기자_투석실")> Public 투석실 As Boolean
                    <BaseListKey("지원실", "대기자_한방물리치료실")> Public 한방물리치료실 As Boolean
                    <BaseListKey("지원실", "대기자_한방검사실")> Public 한방검사실 As Boolean
                    <BaseListKey("지원실", "대기자_침구실")> Public 침구실 As Boolean
                End Class
                ''' <summary>
                ''' The type name ends in "Group", so Fill recurses into this field.
                ''' </summary>
                Public 대기자 As New 대기자Group
            End Class
            Public 지원실 As New 지원실Group

            Public Class 메세지Group
                ''' <summary>
                ''' This is True when the row (메세지, 경과기록알림미사용) exists.
                ''' </summary>
                Public 경과기록알림미사용 As Boolean
            End Class
            Public 메세지 As New 메세지Group

            Public Class 진료실Group
                Public 산정특례특정기호X, 환자수표시안함, 타과선택, 약수가조회_외래원내체크, 약수가조회_원내체크해제, 달력색상표시,
                       달력색상항상표시, 이전입원으로저장, 통계메뉴사용, 지원실처리여부체크안함, 묶음중지약수가알림, NoMsg_정맥수액,
                       입원전체탭전체환자조회, 과거력반복총투유지, 입원구분격리, 재저장시접수현재시간, 다른부서저장체크, 전체증상제외,
                       영아나이표시월일 As Boolean
                ''' <summary>
                ''' The key is needed because the code has no underscore while the field name does.
                ''' </summary>
                <BaseListKey("진료실", "과거력명칭그대로")> Public 과거력_명칭그대로 As Boolean
                ''' <summary>
                ''' Fill reads this with CInt(Val(bl_myung)). "3일" gives 3, and a missing row gives
                ''' 0.
                ''' </summary>
                Public PRN종료일수 As Integer
                ''' <summary>The order-list categories (row ("진료실", "구분"), "|"-joined), by position.</summary>
                Public dic처방내역구분 As New Dictionary(Of Integer, String)
            End Class
            Public 진료실 As New 진료실Group

            ''' <summary>
            ''' Fill ignores Color fields. Load sets this one, so the Red initial value only holds
            ''' until then.
            ''' </summary>
            Public Class 기타Group
                ''' <summary>"R,G,B" of the row ("기타", "Consult완료색상"); red when there is none.</summary>
                Public Consult완료색상 As Color = Color.Red
            End Class
            Public 기타 As New 기타Group

            Public Class 출력Group
                ''' <summary>
                ''' The key reads the row (처방전, 전화번호출력) rather than one of gubun 출력.
                ''' </summary>
                <BaseListKey("처방전", "전화번호출력")> Public 처방전전화번호출력 As Boolean
            End Class
            Public 출력 As New 출력Group

            Public Class 정신과Group
                ''' <summary>
                ''' This Integer comes from Val of the row (정신과, notUseAutoProgress), or 0 when the
                ''' row is missing.
                ''' </summary>
                Public notUseAutoProgress As Integer
                ''' <summary>
                ''' The flag is True only when the row exists and its bl_myung equals "Y".
                ''' </summary>
                <BaseListKey("정신과", "모니터링간호기록전송", OnValue:="Y")> Public 모니터링간호기록전송 As Boolean
                Public 입력구분 As String
                <BaseListKey("정신과", "의사지시기록정신치료자동입력", OnValue:="Y")> Public 의사지시기록정신치료자동입력 As Boolean
            End Class
            Public 정신과 As New 정신과Group

            Public Class 공통항목Group
                <BaseListKey("공통항목", "프로그램권한체크", OnValue:="Y")> Public 프로그램권한체크 As Boolean
            End Class
            Public 공통항목 As New 공통항목Group

            Public Class 기간Group
                Public 치매검사결과_개월 As Integer
                Public 퇴원후기간_일 As Integer
            End Class
            ''' <summary>
            ''' The key changes only the gubun. Each member reads its row by its own name, for
            ''' example (기간설정, 퇴원후기간_일).
            ''' </summary>
            <BaseListKey("기간설정")> Public 기간 As New 기간Group

            Public Class EMR서식Group
                Public 서식리스트조회년도 As Integer
                ''' <summary>
                ''' This Double is Val of bl_myung, so "1.5" gives 1.5 and a missing row gives 0.
                ''' </summary>
                Public new클릭변환높이비율 As Double
                Public tabletPC사용, 서식등록출력시저장, Web연동동의서서명사용연동 As Boolean
                ''' <summary>
                ''' The code 작성일자표시 differs from the field name, so the key is needed.
                ''' </summary>
                <BaseListKey("EMR서식", "작성일자표시")> Public 작성일시표시 As Boolean
            End Class
            Public EMR서식 As New EMR서식Group

            Public Class EMR뷰어Group
                ''' <summary>"최초내원일", "입원일" or "일수" (bl_myung); the days are in bl_etc1.</summary>
                <BaseListKey("EMR뷰어", "기본조회기간(외래)")> Public 기본조회기간_외래 As String
                <BaseListKey("EMR뷰어", "기본조회기간(입원)")> Public 기본조회기간_입원 As String
                ''' <summary>
                ''' This field shares its row with 기본조회기간_외래 but reads bl_etc1. A DBNull cell
                ''' becomes "" through ToString and gives 0.
                ''' </summary>
                <BaseListKey("EMR뷰어", "기본조회기간(외래)", Column:="bl_etc1")> Public WeDays As Integer
                <BaseListKey("EMR뷰어", "기본조회기간(입원)", Column:="bl_etc1")> Public IbDays As Integer
            End Class
            Public EMR뷰어 As New EMR뷰어Group

            Public Class EMR인증Group
                Public 사용 As Boolean
            End Class
            Public EMR인증 As New EMR인증Group

            ''' <summary>
            ''' All six fields read one row, (실손보험청구, CInsurance), each from a different column.
            ''' </summary>
            Public Class 실손보험청구Group
                <BaseListKey("실손보험청구", "CInsurance")> Public CIcorpName As String
                <BaseListKey("실손보험청구", "CInsurance", Column:="bl_etc1")> Public CIGWdrive As String
                <BaseListKey("실손보험청구", "CInsurance", Column:="bl_etc2")> Public CIip As String
                <BaseListKey("실손보험청구", "CInsurance", Column:="bl_etc3")> Public CIport As String
                <BaseListKey("실손보험청구", "CInsurance", Column:="bl_etc4")> Public CIsms As String
                <BaseListKey("실손보험청구", "CInsurance", Column:="bl_etc5")> Public ClwaitTime As String
            End Class
            Public 실손보험청구 As New 실손보험청구Group

            Public Class 접수실Group
                ''' <summary>
                ''' Each String comes from bl_myung of the row (접수실, field name), or "" when the row
                ''' is missing.
                ''' </summary>
                Public 예약구분, 예약인원, 예약현황시간간격, 보훈아이디, 보훈패스워드, certCode As String
                ''' <summary>Decrypted from bl_encdata (Replace2).</summary>
                <BaseListKey("접수실", "certPwd", Column:="bl_encdata")> Public certPwd As String
                ''' <summary>
                ''' Fill recurses with the default gubun 접수구분. 사용 overrides it with its key, and
                ''' list is filled by Load.
                ''' </summary>
                Public Class 접수구분Group
                    ''' <summary>
                    ''' The flag is True only when bl_myung is "1".
                    ''' </summary>
                    <BaseListKey("접수실", "접수구분", OnValue:="1")> Public 사용 As Boolean
                    ''' <summary>The categories (bl_etc1, one per line).</summary>
                    Public list As New List(Of String)
                End Class
                Public 접수구분 As New 접수구분Group
            End Class
            Public 접수실 As New 접수실Group

            Public Class 개인정보동의Group
                <BaseListKey("개인정보동의", "사용")> Public 서면수취 As Boolean
            End Class
            Public 개인정보동의 As New 개인정보동의Group

            Public Class 검안실Group
                ''' <summary>
                ''' Each flag is True when the row (검안실, field name) exists.
                ''' </summary>
                Public 주요과목저장, 안과검사환자연동, 변경알림메세지X, AVIS안구이미지, 검안실워크리스트전송사용 As Boolean
                ''' <summary>Rows of gubun 검안실_항목: position (bl_code) → item.</summary>
                Public 항목 As New Dictionary(Of Integer, String)
                ''' <summary>
                ''' Friend fields are outside Fill's public-field walk, so only Load fills this
                ''' dictionary.
                ''' </summary>
                Friend 검사종류목록 As New Dictionary(Of Integer, String)
                ''' <summary>Rows of gubun 검안실_검사종류: position → kind.</summary>
                Public ReadOnly Property 검사종류(forSave As Boolean) As Dictionary(Of Integer, String)
                    Get
                        Return 검사종류목록
                    End Get
                End Property
                Public Class ForumViewerGroup
                    ''' <summary>
                    ''' Both id and pwd read the row (검안실, ForumViewer), from bl_etc1 and bl_etc2.
                    ''' </summary>
                    <BaseListKey("검안실", "ForumViewer", Column:="bl_etc1")> Public id As String
                    <BaseListKey("검안실", "ForumViewer", Column:="bl_etc2")> Public pwd As String
                End Class
                Public forumViewer As New ForumViewerGroup
            End Class
            Public 검안실 As New 검안실Group

            Public Class 수술실Group
                ''' <summary>
                ''' This is True when the row (수술실, 진료예약X) exists.
                ''' </summary>
                Public 진료예약X As Boolean
            End Class
            Public 수술실 As New 수술실Group

            Public Class 검진실Group
                ''' <summary>
                ''' Each flag is True when the row (검진실, field name) exists.
                ''' </summary>
                Public 검진사용, 자격확인사용 As Boolean
            End Class
            Public 검진실 As New 검진실Group

            Public Class 투석실Group
                ''' <summary>
                ''' This is True when the row (투석실, 투석오더사용여부) exists.
                ''' </summary>
                Public 투석오더사용여부 As Boolean
            End Class
            Public 투석실 As New 투석실Group

            ''' <summary>
            ''' The fields below share this one shape. The key of the holding field decides which
            ''' row 사용 reads; because 사용 has no key, it takes the inherited code when there is one.
            ''' </summary>
            Public Class 사용Group
                Public 사용 As Boolean
            End Class
            ''' <summary>
            ''' Fill recurses with gubun 계산 and code 점검표작성기준, so 사용 is True when the row (계산,
            ''' 점검표작성기준) exists.
            ''' </summary>
            <BaseListKey("계산", "점검표작성기준")> Public 점검표작성기준 As New 사용Group
            <BaseListKey("계산", "수액항목용법적용")> Public 수액항목용법적용 As New 사용Group
            <BaseListKey("계산", "수납등록픽업비해제")> Public 수납등록픽업비해제 As New 사용Group
            ''' <summary>
            ''' This field has no key, so 사용 reads the row (마감, 사용).
            ''' </summary>
            Public 마감 As New 사용Group
            ''' <summary>
            ''' The key gives a gubun but no code, so 사용 reads the row (첩약건강보험, 사용).
            ''' </summary>
            <BaseListKey("첩약건강보험")> Public 첩약건보 As New 사용Group

            Public Class 간식비Group
                ''' <summary>
                ''' This is True when the row (간식비, 완료환자체크) exists.
                ''' </summary>
                Public 완료환자체크 As Boolean
            End Class
            Public 간식비 As New 간식비Group

            Public Class 퇴원심사Group
                ''' <summary>
                ''' Each flag is True when the row (퇴원심사, field name) exists.
                ''' </summary>
                Public 사용, 청구자료이동안함, 마감사용 As Boolean
            End Class
            Public 퇴원심사 As New 퇴원심사Group

            Public Class 공통서식사용여부Group
                ''' <summary>The eight "1"/"0" flags of row ("CFuse", "CFuse") bl_etc1, space-separated; "" = all used.</summary>
                <BaseListKey("CFuse", "CFuse", Column:="bl_etc1")> Public cfUse As String
                ''' <summary>
                ''' Fill first sets these from rows (공통서식사용여부, field name). Load then overwrites all
                ''' eight from cfUse.
                ''' </summary>
                Public Use낙상위험도평가도구, Use낙상사고발생보고서, Use욕창위험도평가기록지, Use통증평가기록지, UseMMSE, UseGDS, UseCDR,
                       Use중증도판정도구 As Boolean
                ''' <summary>
                ''' This String is the bl_etc1 of the row (CFSignPadUse, CFSignPadUse).
                ''' </summary>
                <BaseListKey("CFSignPadUse", "CFSignPadUse", Column:="bl_etc1")> Public cfSignPadUse As String
                <BaseListKey("CFMMSEMuhak", "CFMMSEMuhak", Column:="bl_etc1")> Public cfMMSEMuhak As String
                ''' <summary>The added forms (rows of gubun CFuseAdd by bl_etc3 order): form code and its "1"/"0" use.</summary>
                Public cfAddForm As New List(Of String)
                ''' <summary>
                ''' This list runs parallel to cfAddForm, so index i holds the use flag of form i.
                ''' </summary>
                Public cfAddUse As New List(Of String)
            End Class
            Public 공통서식사용여부 As New 공통서식사용여부Group

            Public Class 초진차트항목
                Public CC, PI, PHx, SHx, FHx, ROS, PLAN, Se, Lab, Diag As String
            End Class
            ''' <summary>The first-visit chart section names for a fee type: its own row (gubun 초진차트항목이름, code jcode, the ten
            ''' names joined by "|" in the order below) where it exists, otherwise the global rows (one per section code).</summary>
            Public Function 초진차트H(jcode As String) As 초진차트항목
                ' Codes are upper-cased to make the lookup case-insensitive. Two rows whose codes
                ' differ only in case would make ToDictionary throw.
                Dim names = Rows("초진차트항목이름").ToDictionary(Function(r) r("bl_code").ToString().ToUpper(), Function(r) r("bl_myung").ToString())
                ' When jcode is "" or has no row, the global names are used. For example, jcode
                ' "c1" matching a row "C1" whose text is "주소|현병력|…" gives CC = "주소". The own row
                ' needs at least ten parts, or the indexing throws.
                Dim own = If(jcode <> "" AndAlso names.ContainsKey(jcode.ToUpper()), names(jcode.ToUpper()).Split("|"c), Nothing)
                ' In the global case, the section code is looked up upper-cased, so a row coded
                ' "cc" serves CC. A missing section gives "".
                Dim nm = Function(i As Integer, k As String) If(own IsNot Nothing, own(i), If(names.ContainsKey(k), names(k), ""))
                ' Rows depends on rowsByGubun, which only Load sets. This method therefore works
                ' only on a record returned by Load.
                Return New 초진차트항목 With {.CC = nm(0, "CC"), .PI = nm(1, "PI"), .PHx = nm(2, "PHX"), .SHx = nm(3, "SHX"), .FHx = nm(4, "FHX"),
                                           .ROS = nm(5, "ROS"), .PLAN = nm(6, "PLAN"), .Se = nm(7, "SE"), .Lab = nm(8, "LAB"), .Diag = nm(9, "DIAG")}
            End Function

            Public Class MediTongGroup
                ''' <summary>
                ''' Each member reads the row (MediTong, field name).
                ''' </summary>
                Public 사용 As Boolean
                Public QpisOfficeCode, QpisUri As String
            End Class
            Public MediTong As New MediTongGroup

            Public Class B2nGroup
                ''' <summary>
                ''' Lookups ignore case, so rows stored as (b2n, use) also match.
                ''' </summary>
                Public Use, CreatePrev3MonthsVw As Boolean
            End Class
            <BaseListKey("B2N")> Public B2n As New B2nGroup

            Public Class PDSRecord
                ''' <summary>
                ''' Load fills these from a PDS row: 컴퓨터명 from bl_myung, 인증키 from bl_etc1, IP주소 from
                ''' bl_etc2, 암호화키 from bl_etc3 and Test from bl_etc4.
                ''' </summary>
                Public 사업자, 컴퓨터명, IP주소, 인증키, 암호화키, Test As String
            End Class
            ''' <summary>Per business (index = business - 1): rows of gubun PDS whose code is the business.</summary>
            Public 마약류투약내역조회 As New List(Of PDSRecord)
            Public Class NoUseGroup
                ''' <summary>
                ''' This is True when the row (PDS, 사용안함) exists.
                ''' </summary>
                <BaseListKey("PDS", "사용안함")> Public NoUse As Boolean
            End Class
            Public 마약류투약내역사용여부 As New NoUseGroup

            Public Class consultDBGroup
                Public 사용 As Boolean
                ''' <summary>
                ''' The field name is spelled DemonConputer, but the code it reads is DemonComputer.
                ''' </summary>
                <BaseListKey("consultDB", "DemonComputer")> Public DemonConputer As String
            End Class
            Public consultDB As New consultDBGroup

            Public Class AiGroup
                ''' <summary>
                ''' The group key sends this to the row (AI, 사용안함).
                ''' </summary>
                Public 사용안함 As Boolean
            End Class
            <BaseListKey("AI")> Public Ai As New AiGroup

            Public Class SocketDaemonGroup
                ''' <summary>
                ''' Computer overrides its code with "computer". UseTClick keeps its field name, so
                ''' it reads (socketDaemon, UseTClick).
                ''' </summary>
                <BaseListKey("socketDaemon", "computer")> Public Computer As String
                Public UseTClick As Boolean
            End Class
            <BaseListKey("socketDaemon")> Public SocketDaemon As New SocketDaemonGroup

            ' ---- loading ----

            Private rowsByGubun As Dictionary(Of String, List(Of DataRow))

            ''' <summary>
            ''' The key is upper-cased the same way as the grouping in Load. An unknown gubun gives
            ''' a fresh empty list, so callers can loop without a null check.
            ''' </summary>
            Private Function Rows(gubun As String) As List(Of DataRow)
                Dim l As List(Of DataRow) = Nothing
                If rowsByGubun.TryGetValue(gubun.ToUpperInvariant(), l) Then Return l
                Return New List(Of DataRow)
            End Function

            ''' <summary>
            ''' The match ignores case. With duplicates, the first row in query order wins, and the
            ''' result is Nothing when no row matches. Code "" also matches a DBNull bl_code,
            ''' because DBNull.ToString gives "".
            ''' </summary>
            Private Function Row(gubun As String, code As String) As DataRow
                Return Rows(gubun).FirstOrDefault(Function(r) String.Equals(r("bl_code").ToString(), code, StringComparison.OrdinalIgnoreCase))
            End Function

            ' A group keyed by (gubun, code) reads its plain fields from that one row.
            Private Sub Fill(group As Object, gubun As String, Optional code As String = Nothing)
                ' Only public instance fields are walked. Fields of other types, such as arrays,
                ' lists, dictionaries, Color and Icon, are skipped unless their type name ends in
                ' "Group".
                For Each f In group.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
                    Dim key = f.GetCustomAttribute(Of BaseListKey)()
                    Dim ft = f.FieldType
                    If ft Is GetType(Boolean) OrElse ft Is GetType(String) OrElse ft Is GetType(Integer) OrElse ft Is GetType(Double) Then
                        Dim g = If(key Is Nothing, gubun, key.Gubun)
                        ' The code is chosen in this order: the key's code, then the code
                        ' inherited from the parent group, then the field name. For example, 사용
                        ' under 점검표작성기준 reads code 점검표작성기준, but under 마감 it reads "사용".
                        Dim r = Row(g, If(key Is Nothing OrElse key.Code Is Nothing, If(code, f.Name), key.Code))
                        Dim col = If(key Is Nothing, "bl_myung", key.Column)
                        ' A missing row and a DBNull cell both give "".
                        Dim v = If(r Is Nothing, "", r(col).ToString())
                        If col = "bl_encdata" Then v = DecryptValue(v, "1")
                        If ft Is GetType(Boolean) Then
                            ' A missing row always gives False. Otherwise the field is True unless
                            ' an OnValue is set and differs from the value read.
                            f.SetValue(group, r IsNot Nothing AndAlso (key Is Nothing OrElse key.OnValue Is Nothing OrElse v = key.OnValue))
                        ElseIf ft Is GetType(String) Then
                            f.SetValue(group, v)
                        ElseIf ft Is GetType(Integer) Then
                            ' Val reads the leading number, and CInt then rounds it. "12.6" gives
                            ' 13, and "abc" gives 0.
                            f.SetValue(group, CInt(Val(v)))
                        Else
                            f.SetValue(group, Val(v))
                        End If
                    ElseIf ft.Name.EndsWith("Group") Then
                        ' The recursion passes the key's code, or Nothing when there is no key.
                        ' This lets a keyed group such as 사용Group read a single row.
                        Fill(f.GetValue(group), If(key Is Nothing, f.Name, key.Gubun), key?.Code)
                    End If
                Next
            End Sub

            Private Shared Function RGB(text As String, dflt As Color) As Color
                ' Appending "" turns Nothing into "". The text must have exactly three parts:
                ' "255,0,0" gives red, while "255,0" returns dflt.
                Dim p = Split(text & "", ",")
                If p.Length <> 3 Then Return dflt
                ' Val skips spaces, so " 128" gives 128. A part outside 0–255 makes FromArgb
                ' throw.
                Return Color.FromArgb(CInt(Val(p(0))), CInt(Val(p(1))), CInt(Val(p(2))))
            End Function

            ''' <summary>Reads all settings from the baselist table.</summary>
            Public Shared Function Load() As BaseListRecord
                Dim b As New BaseListRecord
                ' The whole table is read once and grouped by upper-cased gubun. Every later
                ' lookup uses this map and does not query the database again.
                b.rowsByGubun = My_SELECT(myCon, "SELECT * FROM cs2002.baselist").Rows.Cast(Of DataRow).
                    GroupBy(Function(r) r("bl_gubun").ToString().ToUpperInvariant()).ToDictionary(Function(g) g.Key, Function(g) g.ToList())
                ' The record walks its own fields, with "" as the default gubun for top-level
                ' fields.
                b.Fill(b, "")

                ' ReDim to 10 gives indices 0 to 10, and the loop fills only 1 to 10.
                ReDim b.PStateArr(10)
                ReDim b.PStateColors(10)
                For i = 1 To 10
                    Dim r = b.Row("11", CStr(i))
                    b.PStateArr(i) = If(r Is Nothing, "", r("bl_myung").ToString())
                    ' A missing row or text that is not "R,G,B" leaves Color.Empty.
                    b.PStateColors(i) = If(r Is Nothing, Color.Empty, RGB(r("bl_etc1").ToString(), Color.Empty))
                Next
                Dim bs = b.Rows("병동표시설정").FirstOrDefault()
                ' This replaces whatever Fill set from the row ("", bsCodeDisp). A bl_code of "2"
                ' gives 2, and a non-numeric code gives 0.
                b.bsCodeDisp = If(bs Is Nothing, 0, CInt(Val(bs("bl_code"))))
                Dim ic = b.Row("icon", "")
                If ic IsNot Nothing AndAlso Not IsDBNull(ic("bl_blob")) Then
                    ' The stream and bitmap are disposed after use. The icon wraps the separate
                    ' handle that GetHicon created.
                    Using ms As New IO.MemoryStream(CType(ic("bl_blob"), Byte())), bmp As New Bitmap(ms)
                        b.Icon = Icon.FromHandle(bmp.GetHicon())
                    End Using
                End If
                ' When the row is missing, the null-conditional gives Nothing, then "", and RGB
                ' then returns red.
                b.기타.Consult완료색상 = RGB(If(b.Row("기타", "Consult완료색상")?("bl_myung").ToString(), ""), Color.Red)

                For Each r In b.Rows("신병동_처방순서")
                    ' Rows with the same bl_code overwrite each other, so the last one read wins.
                    b.병동.처방순서(r("bl_code").ToString()) = New 처방순서Item With {.Gubun = r("bl_myung").ToString(), .Index = CInt(Val(r("bl_etc1")))}
                Next
                Dim gu = b.Row("진료실", "구분")
                If gu IsNot Nothing AndAlso gu("bl_myung").ToString() <> "" Then
                    ' Positions count from 0, so "내과|외과" gives {0: 내과, 1: 외과}.
                    Dim items = Split(gu("bl_myung").ToString(), "|")
                    For i = 0 To items.Length - 1
                        b.진료실.dic처방내역구분(i) = items(i)
                    Next
                End If
                For Each r In b.Rows("검안실_항목")
                    ' Keys go through Val. "01" and "1" therefore land on the same key, the later
                    ' row wins, and a non-numeric code becomes 0.
                    b.검안실.항목(CInt(Val(r("bl_code")))) = r("bl_myung").ToString()
                Next
                For Each r In b.Rows("검안실_검사종류")
                    b.검안실.검사종류목록(CInt(Val(r("bl_code")))) = r("bl_myung").ToString()
                Next
                Dim jg = b.Row("접수실", "접수구분")
                ' The text is split on CR+LF only, so "초진" CR+LF "재진" gives two items.
                If jg IsNot Nothing AndAlso jg("bl_etc1").ToString() <> "" Then b.접수실.접수구분.list.AddRange(Split(jg("bl_etc1").ToString(), vbCrLf))

                Dim cf = b.공통서식사용여부
                Dim flags = Split(cf.cfUse, " ")
                ' An empty cfUse counts as all forms used. Otherwise only a "1" counts: for "1 0
                ' 1", forms 0 and 2 are used, and forms 3 to 7 are not because they lie past the
                ' end.
                Dim used = Function(i As Integer) cf.cfUse = "" OrElse (i < flags.Length AndAlso flags(i) = "1")
                cf.Use낙상위험도평가도구 = used(0) : cf.Use낙상사고발생보고서 = used(1) : cf.Use욕창위험도평가기록지 = used(2)
                cf.Use통증평가기록지 = used(3) : cf.UseMMSE = used(4) : cf.UseGDS = used(5) : cf.UseCDR = used(6) : cf.Use중증도판정도구 = used(7)
                ' OrderBy is stable, so rows with equal bl_etc3 keep their query order. Both lists
                ' grow together.
                For Each r In b.Rows("CFuseAdd").OrderBy(Function(x) Val(x("bl_etc3")))
                    cf.cfAddForm.Add(r("bl_code").ToString())
                    cf.cfAddUse.Add(r("bl_etc2").ToString())
                Next

                ' One record per business (the settings page reads the chosen business's record), filled from its PDS row.
                Dim businesses = Enumerable.Range(1, WKSREC.Length - 1).Where(Function(i) WKSREC(i) IsNot Nothing AndAlso WKSREC(i).Yoyangno <> "").DefaultIfEmpty(0).Max()
                ' Placeholder records are appended, numbered "01", "02" and so on, until the list
                ' holds n entries.
                Dim pad = Sub(n As Integer)
                              While b.마약류투약내역조회.Count < n
                                  b.마약류투약내역조회.Add(New PDSRecord With {.사업자 = Format(b.마약류투약내역조회.Count + 1, "00")})
                              End While
                          End Sub
                pad(businesses)
                ' Codes whose Val is below 1 are skipped, and the rest are handled in ascending
                ' order.
                For Each r In b.Rows("PDS").Where(Function(x) Val(x("bl_code")) >= 1).OrderBy(Function(x) Val(x("bl_code")))
                    Dim idx = CInt(Val(r("bl_code"))) - 1
                    ' Padding makes the index exist. A row "05" when three records exist adds "04"
                    ' and "05" first.
                    pad(idx + 1)
                    ' This replaces the placeholder. 사업자 keeps bl_code as written, so "2" stays
                    ' "2" rather than "02", and a repeated code keeps its last row.
                    b.마약류투약내역조회(idx) = New PDSRecord With {.사업자 = r("bl_code").ToString(), .컴퓨터명 = r("bl_myung").ToString(),
                        .인증키 = r("bl_etc1").ToString(), .IP주소 = r("bl_etc2").ToString(), .암호화키 = r("bl_etc3").ToString(), .Test = r("bl_etc4").ToString()}
                Next
                Return b
            End Function

        End Class

    End Class

End Namespace
