Imports DevComponents.DotNetBar

Namespace pelnodexControls

    ''' <summary>
    ''' A check-list combo: a read-only text box whose drop-down button opens a list of check
    ''' boxes. Each item has a text and an array of values; SelectedArr reads and ticks items by
    ''' one of those values (or by text), and every change of the ticks raises
    ''' Set_SelectedIndexChanged.
    ''' </summary>
    Public Class ComboCheckList
        Inherits Controls.TextBoxX

        ''' <summary>What the box shows after the ticks change.</summary>
        Public Enum Set_AutoTextValues
            ''' <summary>The text is left as it is.</summary>
            None
            ''' <summary>The texts of the ticked items, joined by ", ".</summary>
            CheckedText
        End Enum

        Private ReadOnly _list As New CheckedListBox With {.CheckOnClick = True, .IntegralHeight = False}
        Private ReadOnly _dropDown As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual}
        Private _setting As Boolean

        Public Event Set_SelectedIndexChanged As EventHandler

        Public Sub New()
            Items = New ItemCollection(_list)
            _list.BorderStyle = BorderStyle.FixedSingle
            _list.Dock = DockStyle.Fill
            _dropDown.Controls.Add(_list)
            AddHandler _dropDown.Deactivate, Sub() _dropDown.Hide()
            AddHandler ButtonCustomClick, AddressOf ShowDropDown
            AddHandler _list.ItemCheck, AddressOf List_ItemCheck
        End Sub

        Public ReadOnly Property Items As ItemCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property Set_AutoText As Set_AutoTextValues = Set_AutoTextValues.CheckedText
        ''' <summary>Width of the drop-down list; 0 takes the width of the box.</summary>
        Public Property Set_DropDownWidth As Integer

        ''' <summary>The button that opens the list.</summary>
        Public ReadOnly Property ButtonDropDown As InputButtonSettings
            Get
                Return ButtonCustom
            End Get
        End Property

        ''' <summary>
        ''' Get: the value at position index (or, with byText, the text) of every ticked item.
        ''' Set: ticks every item whose value at position index (or text) is one of the given
        ''' ones; the other ticks stay as they are.
        ''' </summary>
        Public Property SelectedArr(index As Integer, byText As Boolean) As String()
            Get
                Return _list.CheckedItems.Cast(Of ComboCheckListItem)().Select(Function(x) x.Key(index, byText)).ToArray()
            End Get
            Set(value As String())
                _setting = True
                Try
                    For i = 0 To _list.Items.Count - 1
                        If value.Contains(DirectCast(_list.Items(i), ComboCheckListItem).Key(index, byText)) Then _list.SetItemChecked(i, True)
                    Next
                Finally
                    _setting = False
                End Try
                TicksChanged()
            End Set
        End Property

        Private Sub ShowDropDown(sender As Object, e As EventArgs)
            _list.Font = Font
            Dim itemHeight = Math.Max(_list.ItemHeight, Font.Height + 3)
            _dropDown.Bounds = New Rectangle(PointToScreen(New Point(0, Height)),
                                             New Size(If(Set_DropDownWidth > 0, Set_DropDownWidth, Width), Math.Min(300, Math.Max(1, _list.Items.Count) * itemHeight + 4)))
            _dropDown.Show(FindForm())
        End Sub

        ' ItemCheck comes before the tick is stored, so the change is taken up afterwards.
        Private Sub List_ItemCheck(sender As Object, e As ItemCheckEventArgs)
            If _setting Then Exit Sub
            If _list.IsHandleCreated Then
                _list.BeginInvoke(New MethodInvoker(AddressOf TicksChanged))
            End If
        End Sub

        Private Sub TicksChanged()
            If Set_AutoText = Set_AutoTextValues.CheckedText Then
                Text = String.Join(", ", _list.CheckedItems.Cast(Of ComboCheckListItem)().Select(Function(x) x.Text))
            End If
            RaiseEvent Set_SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _dropDown.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The items of the list.</summary>
        Public Class ItemCollection
            Private ReadOnly _list As CheckedListBox

            Friend Sub New(list As CheckedListBox)
                _list = list
            End Sub

            ''' <summary>Adds an item that shows text and carries values.</summary>
            Public Sub Add(text As String, values As String())
                _list.Items.Add(New ComboCheckListItem(text, values))
            End Sub
        End Class

    End Class

End Namespace
