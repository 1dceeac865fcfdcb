Namespace pelnodexModCommon

    ''' <summary>Combo boxes whose items carry codes: an item shows its text and keeps its values (column 0 = the code).</summary>
    Public Class csCombo

        ''' <summary>An item of a combo box filled by ItemsAdd.</summary>
        Public Class Item
            Public ReadOnly Text As String
            Public ReadOnly Values As String()
            Public Sub New(text As String, values As String())
                Me.Text = text
                Me.Values = values
            End Sub
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        ''' <summary>Adds an item showing text with the given values (the text itself when none is given).</summary>
        Public Shared Sub ItemsAdd(cmb As ComboBox, text As String, ParamArray values As String())
            cmb.Items.Add(New Item(text, If(values Is Nothing OrElse values.Length = 0, {text}, values)))
        End Sub

        ''' <summary>Value col of the selected item ("" when none is selected); set selects the first item with that value
        ''' (none when no item has it).</summary>
        Public Shared Property SelectedValue(cmb As ComboBox, Optional col As Integer = 0) As String
            Get
                Dim it = TryCast(cmb.SelectedItem, Item)
                If it Is Nothing Then Return If(cmb.SelectedItem Is Nothing, "", cmb.SelectedItem.ToString())
                Return If(col < it.Values.Length, it.Values(col), "")
            End Get
            Set(value As String)
                For i = 0 To cmb.Items.Count - 1
                    Dim it = TryCast(cmb.Items(i), Item)
                    If it IsNot Nothing AndAlso col < it.Values.Length AndAlso it.Values(col) = If(value, "") Then
                        cmb.SelectedIndex = i
                        Return
                    End If
                Next
                cmb.SelectedIndex = -1
            End Set
        End Property

    End Class

    Partial Public Module modCommon

        ''' <summary>Fills the combo with the doctors (진찰 codes) in office on ymd, "code name" showing, the code as value:
        ''' withCommon first adds "00 공통" (value "", no doctor), selectFirst selects the first item, withStopped also lists doctors no longer in office.</summary>
        Public Sub ComboSet_Doctor(cmb As ComboBox, ymd As String, withCommon As Boolean, selectFirst As Boolean, withStopped As Boolean)
            cmb.Items.Clear()
            If withCommon Then csCombo.ItemsAdd(cmb, "00 공통", "")
            Dim where = If(withStopped, "", DoctorData.GetWhereSql_InDoctor(ymd, Nothing))
            For Each d In DoctorData.GetList("DISTINCT doctor_code AS code, doctor_myung AS myung", where & " ORDER BY doctor_code")
                csCombo.ItemsAdd(cmb, d.code & " " & d.myung, d.code)
            Next
            If selectFirst AndAlso cmb.Items.Count > 0 Then cmb.SelectedIndex = 0
        End Sub

        ''' <summary>Fills the combo with the doctors in office on ymd (ComboSet_Doctor), selecting the first when asked.</summary>
        Public Sub ComboJinchalSet(ymd As String, cmb As ComboBox, selectFirst As Boolean)
            ComboSet_Doctor(cmb, ymd, False, selectFirst, False)
        End Sub

    End Module

End Namespace
