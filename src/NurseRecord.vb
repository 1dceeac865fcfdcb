''' <summary>
''' Holds five integer nurse counters; Clear sets all of them back to zero so the same instance can
''' be reused.
''' </summary>
Public Class NurseRecord
    Public Property NurCount As Integer
    Public Property LongNurCount As Integer
    Public Property NurInDay As Integer
    Public Property NurLongInDay As Integer
    Public Property NurWorkDay As Integer

    Public Sub Clear()
        Me.NurCount = 0
        Me.LongNurCount = 0
        Me.NurInDay = 0
        Me.NurLongInDay = 0
        Me.NurWorkDay = 0
    End Sub
End Class
