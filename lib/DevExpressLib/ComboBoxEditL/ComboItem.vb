Namespace DevExpressLib.ComboBoxEditL

    ''' <summary>
    ''' A combo item that keeps a value apart from the text it shows: the list and the edit box
    ''' show Text, SetValue finds the item by Value.
    ''' </summary>
    Public Class ComboItem
        Public Property Value As String
        Public Property Text As String

        Public Sub New(value As String, text As String)
            Me.Value = value
            Me.Text = text
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
