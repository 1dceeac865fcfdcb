Imports System.Runtime.CompilerServices

Namespace pelnodexModCommon

    Public Module ComboEditItemsAddExtensions
        ''' <summary>Fills a ComboBoxEdit (reached late-bound: cmb.Properties.Items) with the site's businesses as
        ''' "01 사업자" …; withAll first adds "00 전체".</summary>
        <Extension>
        Public Sub AddItemsOfSaup(cmb As Object, withAll As Boolean)
            cmb.Properties.Items.Clear()
            If withAll Then cmb.Properties.Items.Add("00 전체")
            For i = 1 To WKSREC.Length - 1
                If WKSREC(i) IsNot Nothing AndAlso WKSREC(i).Yoyangno <> "" Then cmb.Properties.Items.Add(Format(i, "00") & " 사업자")
            Next
        End Sub
    End Module

End Namespace
