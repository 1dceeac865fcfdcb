Namespace pelnodexModCommon

    ''' <summary>One baselist row as GetList/GetModel return it (the columns not selected stay Nothing).</summary>
    Public Class BaseListModel
        Public Property gubun As String
        Public Property code As String
        Public Property myung As String
        Public Property user As String
        Public Property etc1 As String
        Public Property etc2 As String
        Public Property etc3 As String
        Public Property etc4 As String
        Public Property etc5 As String
    End Class

    ''' <summary>Settings read and written straight in the baselist table: each property reads its row
    ''' (group name, property name) when asked and writes it when set, so a value set survives a restart.
    ''' A flag is on while its row exists (set False deletes the row); a text is the row's bl_myung.</summary>
    Public Class BaseListData

        Private Shared Sub SetFlag(gubun As String, code As String, value As Boolean)
            If value Then
                clsBaseList.Replace(gubun, code, "1")
            Else
                clsBaseList.Delete(gubun, code)
            End If
        End Sub

        ''' <summary>The baselist rows matching whereTail ("AND bl_gubun = 'X' ORDER BY ..."), with the named columns.</summary>
        Public Shared Function GetList(columns As String, whereTail As String) As List(Of BaseListModel)
            Return DpQuery(Of BaseListModel)(myCon, "SELECT " & columns & " FROM cs2002.baselist WHERE 1 = 1 " & whereTail).ToList()
        End Function

        ''' <summary>The first row matching whereTail; an empty model when there is none.</summary>
        Public Shared Function GetModel(columns As String, whereTail As String) As BaseListModel
            Return If(GetList(columns, whereTail).FirstOrDefault(), New BaseListModel)
        End Function

        Public Class CsMedi
            Public Shared Property Key As String
                Get
                    Return clsBaseList.Seeks("CsMedi", "Key", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("CsMedi", "Key", value)
                End Set
            End Property
        End Class
        Public Class DUR
            Public Shared Property 출생신고 As Boolean
                Get
                    Return clsBaseList.Exists("DUR", "출생신고")
                End Get
                Set(value As Boolean)
                    SetFlag("DUR", "출생신고", value)
                End Set
            End Property
        End Class
        Public Class KHealth
            Public Shared Property 사용여부 As Boolean
                Get
                    Return clsBaseList.Exists("KHealth", "사용여부")
                End Get
                Set(value As Boolean)
                    SetFlag("KHealth", "사용여부", value)
                End Set
            End Property
            Public Shared Property 개인정보재동의 As Boolean
                Get
                    Return clsBaseList.Exists("KHealth", "개인정보재동의")
                End Get
                Set(value As Boolean)
                    SetFlag("KHealth", "개인정보재동의", value)
                End Set
            End Property
        End Class
        Public Class 계산
            Public Shared Property 수기료산정안함_100 As Boolean
                Get
                    Return clsBaseList.Exists("계산", "수기료산정안함_100")
                End Get
                Set(value As Boolean)
                    SetFlag("계산", "수기료산정안함_100", value)
                End Set
            End Property
        End Class
        Public Class 물리치료실
            Public Shared Property 지시오더종류없이저장가능 As Boolean
                Get
                    Return clsBaseList.Exists("물리치료실", "지시오더종류없이저장가능")
                End Get
                Set(value As Boolean)
                    SetFlag("물리치료실", "지시오더종류없이저장가능", value)
                End Set
            End Property
        End Class
        Public Class 바코드
            Public Shared Property 환자바코드CustomSize As String
                Get
                    Return clsBaseList.Seeks("바코드", "환자바코드CustomSize", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("바코드", "환자바코드CustomSize", value)
                End Set
            End Property
        End Class
        Public Class 병동
            Public Shared Property 과거력최초작성일시표시안함 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "과거력최초작성일시표시안함")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "과거력최초작성일시표시안함", value)
                End Set
            End Property
            Public Shared Property 복약안내문에지참약추가 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "복약안내문에지참약추가")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "복약안내문에지참약추가", value)
                End Set
            End Property
            Public Shared Property 상병출력여부 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "상병출력여부")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "상병출력여부", value)
                End Set
            End Property
            Public Shared Property 입원처방전출력여부 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "입원처방전출력여부")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "입원처방전출력여부", value)
                End Set
            End Property
            Public Shared Property 투약바코드생년월일제외 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "투약바코드생년월일제외")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "투약바코드생년월일제외", value)
                End Set
            End Property
            Public Shared Property 투약바코드지참약포함 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "투약바코드지참약포함")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "투약바코드지참약포함", value)
                End Set
            End Property
            Public Shared Property IOSheet수분섭취량포함안함 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "IOSheet수분섭취량포함안함")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "IOSheet수분섭취량포함안함", value)
                End Set
            End Property
            Public Shared Property Dietcc추가 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "Dietcc추가")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "Dietcc추가", value)
                End Set
            End Property
            Public Shared Property Diet종류추가 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "Diet종류추가")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "Diet종류추가", value)
                End Set
            End Property
            Public Shared Property 주사바코드계산식오더동일출력 As Boolean
                Get
                    Return clsBaseList.Exists("병동", "주사바코드계산식오더동일출력")
                End Get
                Set(value As Boolean)
                    SetFlag("병동", "주사바코드계산식오더동일출력", value)
                End Set
            End Property
        End Class
        Public Class 산재API연동
            Public Shared Property 사용 As Boolean
                Get
                    Return clsBaseList.Exists("산재API연동", "사용")
                End Get
                Set(value As Boolean)
                    SetFlag("산재API연동", "사용", value)
                End Set
            End Property
            Public Shared Property 테스트여부 As Boolean
                Get
                    Return clsBaseList.Exists("산재API연동", "테스트여부")
                End Get
                Set(value As Boolean)
                    SetFlag("산재API연동", "테스트여부", value)
                End Set
            End Property
            Public Shared Property 인증키 As String
                Get
                    Return clsBaseList.Seeks("산재API연동", "인증키", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("산재API연동", "인증키", value)
                End Set
            End Property
            Public Shared Property 핀코드 As String
                Get
                    Return clsBaseList.Seeks("산재API연동", "핀코드", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("산재API연동", "핀코드", value)
                End Set
            End Property
        End Class
        Public Class 식이표시
            Public Shared Property 마지막식이자동입력 As Boolean
                Get
                    Return clsBaseList.Exists("식이표시", "마지막식이자동입력")
                End Get
                Set(value As Boolean)
                    SetFlag("식이표시", "마지막식이자동입력", value)
                End Set
            End Property
        End Class
        Public Class 신장계혈압계연동
            Public Shared Property 사용 As Boolean
                Get
                    Return clsBaseList.Exists("신장계혈압계연동", "사용")
                End Get
                Set(value As Boolean)
                    SetFlag("신장계혈압계연동", "사용", value)
                End Set
            End Property
            Public Shared Property 연동업체 As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "연동업체", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "연동업체", value)
                End Set
            End Property
            Public Shared Property 혈압1 As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "혈압1", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "혈압1", value)
                End Set
            End Property
            Public Shared Property 혈압2 As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "혈압2", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "혈압2", value)
                End Set
            End Property
            Public Shared Property 맥박 As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "맥박", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "맥박", value)
                End Set
            End Property
            Public Shared Property 신장 As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "신장", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "신장", value)
                End Set
            End Property
            Public Shared Property 체중 As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "체중", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "체중", value)
                End Set
            End Property
            Public Shared Property BMI As String
                Get
                    Return clsBaseList.Seeks("신장계혈압계연동", "BMI", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("신장계혈압계연동", "BMI", value)
                End Set
            End Property
        End Class
        Public Class 약수가등록
            Public Shared Property 보험100 As Boolean
                Get
                    Return clsBaseList.Exists("약수가등록", "보험100")
                End Get
                Set(value As Boolean)
                    SetFlag("약수가등록", "보험100", value)
                End Set
            End Property
        End Class
        Public Class 연동관련
            Public Shared Property 테스트 As Boolean
                Get
                    Return clsBaseList.Exists("연동관련", "테스트")
                End Get
                Set(value As Boolean)
                    SetFlag("연동관련", "테스트", value)
                End Set
            End Property
            Public Shared Property 한방추나요법 As Boolean
                Get
                    Return clsBaseList.Exists("연동관련", "한방추나요법")
                End Get
                Set(value As Boolean)
                    SetFlag("연동관련", "한방추나요법", value)
                End Set
            End Property
            Public Shared Property 일차의료만성질환 As Boolean
                Get
                    Return clsBaseList.Exists("연동관련", "일차의료만성질환")
                End Get
                Set(value As Boolean)
                    SetFlag("연동관련", "일차의료만성질환", value)
                End Set
            End Property
            Public Shared Property 자동차보험 As Boolean
                Get
                    Return clsBaseList.Exists("연동관련", "자동차보험")
                End Get
                Set(value As Boolean)
                    SetFlag("연동관련", "자동차보험", value)
                End Set
            End Property
            Public Shared Property 출생통보연동 As Boolean
                Get
                    Return clsBaseList.Exists("연동관련", "출생통보연동")
                End Get
                Set(value As Boolean)
                    SetFlag("연동관련", "출생통보연동", value)
                End Set
            End Property
            Public Shared Property 진료의뢰회송시범사업 As Boolean
                Get
                    Return clsBaseList.Exists("연동관련", "진료의뢰회송시범사업")
                End Get
                Set(value As Boolean)
                    SetFlag("연동관련", "진료의뢰회송시범사업", value)
                End Set
            End Property
        End Class
        Public Class 접수실
            Public Shared Property QR사용여부 As Boolean
                Get
                    Return clsBaseList.Exists("접수실", "QR사용여부")
                End Get
                Set(value As Boolean)
                    SetFlag("접수실", "QR사용여부", value)
                End Set
            End Property
            Public Shared Property QR선택진료실 As Boolean
                Get
                    Return clsBaseList.Exists("접수실", "QR선택진료실")
                End Get
                Set(value As Boolean)
                    SetFlag("접수실", "QR선택진료실", value)
                End Set
            End Property
        End Class
        Public Class 정신과협진조제료
            Public Shared Property 산정안함 As Boolean
                Get
                    Return clsBaseList.Exists("정신과협진조제료", "산정안함")
                End Get
                Set(value As Boolean)
                    SetFlag("정신과협진조제료", "산정안함", value)
                End Set
            End Property
            Public Shared Property 산정시점 As String
                Get
                    Return clsBaseList.Seeks("정신과협진조제료", "산정시점", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("정신과협진조제료", "산정시점", value)
                End Set
            End Property
        End Class
        Public Class 진료실
            Public Shared Property 외래완료내원사유표시안함 As Boolean
                Get
                    Return clsBaseList.Exists("진료실", "외래완료내원사유표시안함")
                End Get
                Set(value As Boolean)
                    SetFlag("진료실", "외래완료내원사유표시안함", value)
                End Set
            End Property
            Public Shared Property 과거력스프레드 As Boolean
                Get
                    Return clsBaseList.Exists("진료실", "과거력스프레드")
                End Get
                Set(value As Boolean)
                    SetFlag("진료실", "과거력스프레드", value)
                End Set
            End Property
        End Class
        Public Class 진료정보교류사업
            Public Shared Property 상종구조전환사업참여 As Boolean
                Get
                    Return clsBaseList.Exists("진료정보교류사업", "상종구조전환사업참여")
                End Get
                Set(value As Boolean)
                    SetFlag("진료정보교류사업", "상종구조전환사업참여", value)
                End Set
            End Property
        End Class
        Public Class 출력
            Public Shared Property DocOdrSheet시간표시안함 As Boolean
                Get
                    Return clsBaseList.Exists("출력", "DocOdrSheet시간표시안함")
                End Get
                Set(value As Boolean)
                    SetFlag("출력", "DocOdrSheet시간표시안함", value)
                End Set
            End Property
        End Class
        Public Class 환자특정정보
            Public Shared Property 현재입원일자기준 As Boolean
                Get
                    Return clsBaseList.Exists("환자특정정보", "현재입원일자기준")
                End Get
                Set(value As Boolean)
                    SetFlag("환자특정정보", "현재입원일자기준", value)
                End Set
            End Property
        End Class
        Public Class 검진실
            Public Shared Property 포털아이디 As String
                Get
                    Return clsBaseList.Seeks("검진실", "포털아이디", "bl_myung")
                End Get
                Set(value As String)
                    clsBaseList.Replace("검진실", "포털아이디", value)
                End Set
            End Property
            ''' <summary>Stored encrypted (clsBaseList.Replace2).</summary>
            Public Shared Property 포털비밀번호 As String
                Get
                    Return clsBaseList.GetEncData("검진실", "포털비밀번호")
                End Get
                Set(value As String)
                    clsBaseList.Replace2("검진실", "포털비밀번호", "", "", "", "", "", "", value)
                End Set
            End Property
        End Class
        Public Class 청구
            Public Shared Property 테스트 As Boolean
                Get
                    Return clsBaseList.Exists("청구", "테스트")
                End Get
                Set(value As Boolean)
                    SetFlag("청구", "테스트", value)
                End Set
            End Property
        End Class
        Public Class InnoDB사용
            Public Shared Property InnoDB사용여부 As Boolean
                Get
                    Return clsBaseList.Exists("InnoDB사용", "InnoDB사용여부")
                End Get
                Set(value As Boolean)
                    SetFlag("InnoDB사용", "InnoDB사용여부", value)
                End Set
            End Property
        End Class
        Public Class 타사데이터변환
            Public Shared Property 타사DUR종료 As Boolean
                Get
                    Return clsBaseList.Exists("타사데이터변환", "타사DUR종료")
                End Get
                Set(value As Boolean)
                    SetFlag("타사데이터변환", "타사DUR종료", value)
                End Set
            End Property
        End Class

    End Class

End Namespace
