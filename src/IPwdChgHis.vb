''' <summary>
''' Lists member log models, takes pairs of id and name for its combo, and raises events when the id
''' changes or a search is requested.
''' </summary>
Public Interface IPwdChgHis
    Sub LoadList(users As IEnumerable(Of pelnodexModCommon.MemberLogModel))
    WriteOnly Property IdComboItems As List(Of (id As String, 이름 As String))
    Property SelectedId As String
    Event OnIdChanged()
    Event OnSearch()
End Interface
