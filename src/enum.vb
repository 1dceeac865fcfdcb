''' <summary>
''' Enumerations shared across the forms. SendType chooses between sending by user id and by
''' computer name, and RadioTextType numbers its members from 1.
''' </summary>
Public Enum ClearType
    [true]
    [false]
End Enum
Public Enum SendType
    Id
    Computer
End Enum

Public Enum TabType
    아이디별
    서식관리
End Enum
Public Enum AuthType
    일반권한
    서식권한
    제증명권한
    공통서식권한
End Enum
Public Enum RadioTextType
    입원 = 1
    외래
    투석
    질병
End Enum
Public Enum RadioButtonType
    예_아니오
    측정_미측정
End Enum
Public Enum HemoDialysisType
    Doctor
    Nurse
    Hemo
End Enum
