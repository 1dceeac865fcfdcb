Namespace pelnodexControls

    ''' <summary>An item of a ComboCheckList: the text it shows and the values it carries.</summary>
    Public Class ComboCheckListItem
        Public ReadOnly Property Text As String
        Public ReadOnly Property Values As String()

        Public Sub New(text As String, values As String())
            Me.Text = text
            Me.Values = If(values, New String() {})
        End Sub

        ''' <summary>The value at position index, or the text.</summary>
        Public Function Key(index As Integer, byText As Boolean) As String
            If byText Then Return Text
            Return If(index >= 0 AndAlso index < Values.Length, Values(index), "")
        End Function

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
