''' <summary>
''' 비밀번호 변경 이력: the view of PwdChgHisPresenter. An empty ID shows every member's entries.
''' </summary>
Public Class frmPwdChgHis
    Implements IPwdChgHis

    Public Event OnIdChanged() Implements IPwdChgHis.OnIdChanged
    Public Event OnSearch() Implements IPwdChgHis.OnSearch

    ''' <summary>
    ''' _ids runs parallel to cmbId.Items, one ID per entry at the same index, which is how
    ''' SelectedId turns a selected row back into an ID.
    ''' </summary>
    Private _ids As New List(Of String)

    Public Sub LoadList(users As IEnumerable(Of pelnodexModCommon.MemberLogModel)) Implements IPwdChgHis.LoadList
        ' The sequence is copied into a list once, so the grid binds to a fixed snapshot of the
        ' entries.
        grdList.DataSource = users.ToList()
    End Sub

    ''' <summary>Index 0 is the empty "전체" choice; the others are "ID 이름".</summary>
    Public WriteOnly Property IdComboItems As List(Of (id As String, 이름 As String)) Implements IPwdChgHis.IdComboItems
        Set(value As List(Of (id As String, 이름 As String)))
            ' Both lists are cleared and filled together so that their indexes stay aligned.
            cmbId.Items.Clear()
            _ids.Clear()
            cmbId.Items.Add("전체")
            _ids.Add("")
            For Each item In value
                cmbId.Items.Add(item.id & " " & item.이름)
                _ids.Add(item.id)
            Next
        End Set
    End Property

    Public Property SelectedId As String Implements IPwdChgHis.SelectedId
        Get
            ' With nothing selected, the result is "", the same as choosing 전체.
            If cmbId.SelectedIndex < 0 Then Return ""
            Return _ids(cmbId.SelectedIndex)
        End Get
        Set(value As String)
            ' Nothing is treated as "", which selects 전체. An unknown ID gives IndexOf -1, which
            ' clears the selection.
            cmbId.SelectedIndex = _ids.IndexOf(If(value, ""))
        End Set
    End Property

    Private Sub cmbId_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbId.SelectedIndexChanged
        RaiseEvent OnIdChanged()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        RaiseEvent OnSearch()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
