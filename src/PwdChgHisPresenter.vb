' Shows the password change and initialization log, newest first, filtered by an ID chosen in the
' view. The search event refetches the logs into _users, while an ID change only refilters that
' cached list.
Imports pelnodexModCommon
Imports pelnodexModCommon.MemberRepository
Imports pelnodexModCommon.MemberLogRepository

Public Class PwdChgHisPresenter
    Private ReadOnly _view As IPwdChgHis
    Private _users As List(Of MemberLogModel)

    Private Sub OnSearch()
        _users = GetChangeAndInitLogs()
        LoadList()
    End Sub

    Private Sub OnIdChanged()
        LoadList()
    End Sub

    Private Sub LoadList()
        Dim selectedId As String = _view.SelectedId
        Dim filteredUsers As IEnumerable(Of MemberLogModel) = _users
        ' An empty selection shows every log, and any other value keeps only exact Id matches.
        If Not String.IsNullOrEmpty(selectedId) Then
            filteredUsers = _users.FindAll(Function(x) x.Id = selectedId)
        End If
        Dim as1 = From user In filteredUsers
                  Order By user.Logdatetime Descending
        _view.LoadList(as1)
    End Sub

    Private Sub AddIdComboItems()
        _view.IdComboItems = GetIdAndNames()
    End Sub

    Private Sub Initialize()
        AddHandler _view.OnSearch, AddressOf OnSearch
        AddHandler _view.OnIdChanged, AddressOf OnIdChanged
    End Sub

    ''' <summary>
    ''' Handlers are wired before the ID combo is filled and the first search runs, so the initial
    ''' list and later events use the same path.
    ''' </summary>
    Public Sub New(view As IPwdChgHis)
        _view = view
        Initialize()
        AddIdComboItems()
        OnSearch()
    End Sub
End Class
