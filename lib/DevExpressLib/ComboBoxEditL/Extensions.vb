Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors

Namespace DevExpressLib.ComboBoxEditL

    ''' <summary>Value/text items on a ComboBoxEdit.</summary>
    Public Module Extensions

        ''' <summary>Adds an item with a value and the text shown for it (the value itself when no text is given).</summary>
        <Extension>
        Public Sub AddItem(cmb As ComboBoxEdit, value As String, Optional text As String = Nothing)
            cmb.Properties.Items.Add(New ComboItem(value, If(text, value)))
        End Sub

        ''' <summary>Selects the first item whose value is the given one; none when no item has it.</summary>
        <Extension>
        Public Sub SetValue(cmb As ComboBoxEdit, value As String)
            For i = 0 To cmb.Properties.Items.Count - 1
                Dim item = TryCast(cmb.Properties.Items(i), ComboItem)
                If item IsNot Nothing AndAlso item.Value = value Then
                    cmb.SelectedIndex = i
                    Exit Sub
                End If
            Next
            cmb.SelectedIndex = -1
        End Sub

    End Module

End Namespace
