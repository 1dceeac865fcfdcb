Imports ConvenientLib.Common.Sqls

''' <summary>
''' A plain property bag for one user's access to one form. The permission flags Read, Insert,
''' Delete and Print are held as strings, not Booleans.
''' </summary>
Public Class CFAuthModel
    Public Property ID As String
    Public Property Name As String
    Public Property Bu As String
    Public Property BuName As String
    Public Property Sebu As String
    Public Property Jinchal As String
    Public Property Jungji As String
    Public Property Form As String
    Public Property FormName As String
    Public Property AllAuth As String
    Public Property Read As String
    Public Property Insert As String
    Public Property Delete As String
    Public Property Print As String
End Class

''' <summary>
''' Three string lists, each with an explicit backing field that starts as Nothing. Each getter
''' returns Nothing until something is assigned. The setters store the caller's list reference
''' itself, so later changes the caller makes to that list show through these properties.
''' </summary>
Public Class CFAuthModelCommon
    Public Property CfUseForm As List(Of String)
        Get
            Return _CfUseForm
        End Get
        Set
            _CfUseForm = Value
        End Set
    End Property

    Public Property CFUseFormGibon As List(Of String)
        Get
            Return _CFUseFormGibon
        End Get
        Set
            _CFUseFormGibon = Value
        End Set
    End Property

    Public Property CfUseFormName As List(Of String)
        Get
            Return _CfUseFormName
        End Get
        Set
            _CfUseFormName = Value
        End Set
    End Property

    Private _CfUseForm As List(Of String)

    Private _CFUseFormGibon As List(Of String)

    Private _CfUseFormName As List(Of String)

End Class
