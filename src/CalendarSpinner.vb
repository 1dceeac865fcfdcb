' Searches the pages of a DotNetBar tab control for controls whose caption contains a keyword,
' selects the page with matches and paints them pink; it also holds shared helpers for Spread
' sheets, checkboxes and a folder listing. FindText first lets an active nested FindTab continue
' inside a sub-tab control, then walks the visible pages through the recursive FindNextIndex. A
' page holding a nested TabControl instead of a UserControl is searched by a child FindTab, cached
' per tab control. SearchKey keeps the last keyword, result and page, and any page change wipes
' it.
Imports pelnodexModCommon

Public Class FindTab
    Private ReadOnly tab As DevComponents.DotNetBar.TabControl
    Private _tabItems As New List(Of DevComponents.DotNetBar.TabItem)
    ''' <summary>
    ''' Every control matched by GetSubControlsWithText, collected across searches until
    ''' ResetControlColors empties it.
    ''' </summary>
    Private _Controls As New List(Of Windows.Forms.Control)
    ''' <summary>
    ''' The child search active inside a nested tab control, or Nothing; FindText gives it the first
    ''' chance before searching this level.
    ''' </summary>
    Private _findTab As FindTab
    ''' <summary>
    ''' One child per nested TabControl, so repeated searches reuse it rather than constructing
    ''' another one, which would also attach another SelectedTabChanged handler.
    ''' </summary>
    Private ReadOnly _nestedFindTabs As New Dictionary(Of DevComponents.DotNetBar.TabControl, FindTab)
    Public Property SearchKey As New SearchKey
    Public Sub New(tab As DevComponents.DotNetBar.TabControl)
        For Each tabItem As DevComponents.DotNetBar.TabItem In tab.Tabs
            _tabItems.Add(tabItem)
        Next
        Me.tab = tab
        ' Page changes made by the user and by FindText both clear SearchKey through OnTabChanged.
        AddHandler tab.SelectedTabChanged, AddressOf OnTabChanged
    End Sub
    Public ReadOnly Property SelectedTabItem As DevComponents.DotNetBar.TabItem
        Get
            Return Me.tab.SelectedTab
        End Get
    End Property
    Public ReadOnly Property SelectedTabIndex As Integer
        Get
            Return Me.tab.SelectedTabIndex
        End Get
    End Property
    Public Sub Clear(tabIndex As Integer)
        SearchKey.Clear(tabIndex)
    End Sub
    ''' <summary>
    ''' Wraps an index past the last page back to 0; with 3 pages, 3 becomes 0 and 2 stays 2.
    ''' </summary>
    Private Function ConvertNextIndex(nextIndex As Integer) As Integer
        If Me.tab.Tabs.Count - 1 < nextIndex Then
            nextIndex = 0
        End If
        Return nextIndex
    End Function
    Private Function FindNextTabItem(nextIndex As Integer) As DevComponents.DotNetBar.TabItem
        Dim convertedIndex = Me.ConvertNextIndex(nextIndex)
        Return Me.tab.Tabs(convertedIndex)
    End Function
    ''' <summary>
    ''' Returns the first visible page after currentIndex, or 0 once the end is reached, without
    ''' checking whether page 0 is visible. With 4 pages and page 2 hidden, current 1 gives 3 and
    ''' current 3 gives 0.
    ''' </summary>
    Private Function GetNextIndexByCurrentIndex(currentIndex As Integer) As Integer
        currentIndex += 1

        While True
            If Me.tab.Tabs.Count = currentIndex Then
                currentIndex = 0
                Exit While
            End If

            If Me.tab.Tabs(currentIndex).Visible Then Exit While

            currentIndex += 1
        End While

        Return currentIndex
    End Function
    ''' <summary>
    ''' Steps through pages one per recursion until one yields matches, adding them to the caller's
    ''' list. isFirst is True only on the outer call, so the first step may land on the selected
    ''' page, but a later step back onto it ends the cycle with the list still empty.
    ''' </summary>
    Private Function FindNextIndex(text As String, currentIndex As Integer, controls As List(Of Windows.Forms.Control), comboIndex As Integer, isFirst As Boolean) As Integer
        Dim nextIndex As Integer = GetNextIndexByCurrentIndex(currentIndex)

        If Me.tab.Tabs.Count = nextIndex Then
            nextIndex = 0
        End If

        If Not isFirst AndAlso nextIndex = Me.SelectedTabIndex Then
            Return nextIndex
        End If

        Dim tabItem As DevComponents.DotNetBar.TabItem = Me.FindNextTabItem(nextIndex)
        Dim userControl As Windows.Forms.UserControl = Me.GetUserControl(tabItem)

        ' A page without a UserControl must contain a nested TabControl; First throws if it has
        ' neither.
        If userControl Is Nothing Then
            Dim usernControlTab As DevComponents.DotNetBar.TabControl = Me.tab.Tabs(nextIndex).AttachedControl.Controls.OfType(Of DevComponents.DotNetBar.TabControl)().First()

            If Not _nestedFindTabs.TryGetValue(usernControlTab, _findTab) Then
                _findTab = New FindTab(usernControlTab)
                _nestedFindTabs.Add(usernControlTab, _findTab)
            Else
                ' A reused child starts fresh, so its own search begins on its currently selected
                ' page.
                _findTab.SearchKey = New SearchKey
                _findTab._findTab = Nothing
            End If
            _findTab.FindText(text, comboIndex)

            ' A match inside the nested control ends the search on this page, and _findTab keeps
            ' pointing at the child so the next FindText continues there.
            If _findTab.SearchKey.Success Then
                If Me.tab.Tabs.Count = nextIndex Then
                    nextIndex = Me.tab.Tabs.Count
                End If

                Return nextIndex
            End If

        Else
            controls.AddRange(GetSubControlsWithText(userControl, text, comboIndex))
        End If

        ' No matches on this page, through either the child search or the UserControl scan, so the
        ' next page is tried.
        If controls.Count = 0 Then
            nextIndex = FindNextIndex(text, nextIndex, controls, comboIndex, False)
        End If

        Return nextIndex
    End Function
    Private Sub SetFoundControlsColor(controls As IEnumerable(Of Windows.Forms.Control), comboIndex As Integer)
        For Each ctl As Windows.Forms.Control In controls
            If IsFoundControl(ctl, comboIndex) Then
                ctl.BackColor = Color.FromArgb(255, 199, 206)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Chooses which control types take part in each search mode. Modes 0 and 3 accept groups,
    ''' labels and check controls, mode 1 accepts only GroupControl, and mode 2 accepts labels and
    ''' check controls without groups. Any other value matches nothing, because the function then
    ''' returns False.
    ''' </summary>
    Private Function IsFoundControl(control As Windows.Forms.Control, comboIndex As Integer) As Boolean
        Select Case comboIndex
            Case 0
                Return TypeOf control Is DevExpress.XtraEditors.GroupControl OrElse
                        TypeOf control Is Windows.Forms.CheckBox OrElse
                        TypeOf control Is DevComponents.DotNetBar.LabelX OrElse
                        TypeOf control Is Label OrElse
                        TypeOf control Is DevExpress.XtraEditors.CheckedComboBoxEdit OrElse
                        TypeOf control Is DevExpress.XtraEditors.CheckEdit OrElse
                        TypeOf control Is DevExpress.XtraEditors.LabelControl OrElse
                        TypeOf control Is DevComponents.DotNetBar.Controls.CheckBoxX
            Case 1
                Return TypeOf control Is DevExpress.XtraEditors.GroupControl

            Case 2
                Return TypeOf control Is DevComponents.DotNetBar.LabelX OrElse
                       TypeOf control Is System.Windows.Forms.Label OrElse
                       TypeOf control Is DevExpress.XtraEditors.LabelControl OrElse
                       TypeOf control Is CheckBox OrElse
                       TypeOf control Is DevExpress.XtraEditors.CheckEdit OrElse
                       TypeOf control Is DevExpress.XtraEditors.CheckedComboBoxEdit OrElse
                       TypeOf control Is DevComponents.DotNetBar.Controls.CheckBoxX
            Case 3
                Return TypeOf control Is DevExpress.XtraEditors.GroupControl OrElse
                        TypeOf control Is Windows.Forms.CheckBox OrElse
                        TypeOf control Is DevComponents.DotNetBar.LabelX OrElse
                        TypeOf control Is Label OrElse
                        TypeOf control Is DevExpress.XtraEditors.CheckedComboBoxEdit OrElse
                        TypeOf control Is DevExpress.XtraEditors.CheckEdit OrElse
                        TypeOf control Is DevExpress.XtraEditors.LabelControl OrElse
                        TypeOf control Is DevComponents.DotNetBar.Controls.CheckBoxX
        End Select
    End Function
    Public Sub FindText(text As String, comboIndex As Integer)
        Dim lastText As String = text.Trim()
        Dim isSame As Boolean = SearchKey.Keyword = lastText

        ' The child keeps control only if it found something and its selected page is not 0;
        ' otherwise it is dropped and this level searches again.
        If _findTab IsNot Nothing Then
            _findTab.FindText(text, comboIndex)

            If _findTab.SelectedTabIndex <> 0 AndAlso _findTab.SearchKey.Success Then
                Exit Sub
            Else
                _findTab = Nothing
            End If
        End If

        Dim index As Integer = Me.SelectedTabIndex
        ' A new keyword starts one page earlier so the current page is searched first, while a
        ' repeated keyword moves on. On page 2, a new keyword starts at page 2 and a repeat starts
        ' at page 3.
        If Not isSame Then
            index -= 1
        End If
        Dim foundControls As New List(Of Windows.Forms.Control)

        Dim nextIndex As Integer = FindNextIndex(text, index, foundControls, comboIndex, True)

        ' Selecting the page raises SelectedTabChanged, which clears SearchKey, so SearchKey is
        ' filled in only after this line.
        Me.tab.SelectedTabIndex = nextIndex

        ' A child search chosen during FindNextIndex that recorded no match runs once more after
        ' the outer page is selected.
        If _findTab IsNot Nothing AndAlso Not _findTab.SearchKey.Success Then
            _findTab.FindText(text, comboIndex)
        End If

        If foundControls.Count > 0 Then
            SetFoundControlsColor(foundControls, comboIndex)
        End If

        SearchKey.TabIndex = Me.SelectedTabIndex
        SearchKey.Keyword = lastText
        ' Counts only matches found at this level; a match found solely through the child search
        ' leaves Success False.
        SearchKey.Success = foundControls.Count > 0
    End Sub
    ''' <summary>
    ''' Setting the colors to Nothing gives Color.Empty, which lets each control fall back to its
    ''' inherited color.
    ''' </summary>
    Private Sub ResetControlColors()
        For Each control As Windows.Forms.Control In _Controls
            control.BackColor = Nothing
            control.ForeColor = Nothing
        Next

        _Controls.Clear()
    End Sub
    Private Function GetUserControl(tabItem As DevComponents.DotNetBar.TabItem) As Windows.Forms.UserControl
        ' Only direct children of the page are checked, and the first UserControl found is used.
        Dim controls As IEnumerable(Of Windows.Forms.UserControl) = tabItem.AttachedControl.Controls.OfType(Of Windows.Forms.UserControl)()

        If Not controls.Any Then
            Return Nothing
        Else
            Return controls.First()
        End If
    End Function
    ''' <summary>
    ''' Walks depth-first, collecting qualifying descendants whose Text contains the trimmed search
    ''' text, ignoring case, and searching inside matches as well. A Nothing Text is skipped because
    ''' the null-conditional comparison is not True. An empty search text matches every qualifying
    ''' control, since IndexOf returns 0 for an empty string.
    ''' </summary>
    Private Function GetSubControlsWithText(parent As Windows.Forms.Control, text As String, comboIndex As Integer) As List(Of Windows.Forms.Control)
        Dim res As New List(Of Windows.Forms.Control)

        For Each sub_con As Windows.Forms.Control In parent.Controls
            If IsFoundControl(sub_con, comboIndex) Then
                If sub_con.Text?.IndexOf(text.Trim(), StringComparison.OrdinalIgnoreCase) > -1 Then
                    res.Add(sub_con)
                    ' Also recorded in _Controls so ResetControlColors can undo the highlight.
                    _Controls.Add(sub_con)
                End If
            End If


            If sub_con.Controls.Count > 0 Then
                res.AddRange(GetSubControlsWithText(sub_con, text, comboIndex))
            End If
        Next
        Return res
    End Function
    ''' <summary>
    ''' Forgetting the last search makes the next FindText start on the newly selected page.
    ''' </summary>
    Private Sub OnTabChanged()
        Me.Clear(Me.SelectedTabIndex)
    End Sub
End Class
Public Class SearchKey
    Public Property Keyword As String
    Public Property Success As Boolean
    Public Property TabIndex As Integer
    ''' <summary>
    ''' Resets all three values to their defaults, whatever index is passed.
    ''' </summary>
    Public Sub Clear(tabIndex As Integer)
        Me.Keyword = Nothing
        Me.Success = False
        Me.TabIndex = 0
    End Sub
End Class
Public Class MSLib
    ''' <summary>
    ''' Writes items into column 0 from row 0 down; rows below the list keep their old values.
    ''' </summary>
    Public Shared Sub ListLoad_Spread_FromList(sv As FarPoint.Win.Spread.SheetView, list As List(Of String))
        For row As Integer = 0 To list.Count - 1
            sv.Cells(row, 0).Value = list.Item(row)
        Next
    End Sub
    Public Shared Sub ListLoad_Spread_FromDic(sv As FarPoint.Win.Spread.SheetView, dic As Dictionary(Of Integer, String))
        ' Values go in ascending key order and gaps between keys close up, so keys 5 and 2 holding
        ' a and b put b in row 0 and a in row 1.
        Dim list As List(Of String) = (From s In dic.OrderBy(Function(s) s.Key) Select s.Value).ToList
        ListLoad_Spread_FromList(sv, list)
    End Sub
    Public Shared Sub SpreadClear(sv As FarPoint.Win.Spread.SheetView)
        ' Clears column 0 across every row.
        sv.ClearRange(0, 0, sv.RowCount, 1, True)
    End Sub
    ''' <summary>
    ''' chkBox is late-bound, so any object with a Checked property works, and one without it fails
    ''' at run time. Checked calls Replace and unchecked calls Delete with the same pair.
    ''' </summary>
    Public Shared Sub SaveCheckBox(chkBox As Object, Code As String, Myung As String)
        If chkBox.Checked Then
            clsBaseList.Replace(Code, Myung)
        Else
            clsBaseList.Delete(Code, Myung)
        End If
    End Sub
    Public Shared Function GetCertCodes() As List(Of String)
        ' The parent of the roaming application-data folder is the per-user root, so
        ' ...\AppData\Roaming leads to ...\AppData\LocalLow\NPKI\KICA\USER.
        Dim parentDir As IO.DirectoryInfo = IO.Directory.GetParent(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))

        Dim targetDirPath As String = IO.Path.Combine(parentDir.FullName, "LocalLow", "NPKI", "KICA", "USER")

        Dim targetDirInfo As New IO.DirectoryInfo(targetDirPath)

        Dim folderNames As New List(Of String)
        ' A missing folder gives an empty list; only subfolder names are returned.
        If targetDirInfo.Exists Then
            For Each directory As IO.DirectoryInfo In targetDirInfo.GetDirectories()
                folderNames.Add(directory.Name)
            Next
        End If

        Return folderNames
    End Function
    ''' <summary>
    ''' Trim turns empty cells into empty strings, so blank and whitespace-only cells are dropped
    ''' and the list can be shorter than the row count.
    ''' </summary>
    Public Shared Function CellStringToList(sv As FarPoint.Win.Spread.SheetView, Optional col As Integer = 0) As List(Of String)
        Dim list As New List(Of String)
        For row As Integer = 0 To sv.RowCount - 1
            Dim val As String = Trim(sv.Cells(row, col).Value)
            If val <> "" Then list.Add(val)
        Next
        Return list
    End Function
    ''' <summary>
    ''' Blank cells stay as empty strings, so each list index equals its row number.
    ''' </summary>
    Public Shared Function CellStringToList2(sv As FarPoint.Win.Spread.SheetView, Optional col As Integer = 0) As List(Of String)
        Dim list As New List(Of String)
        For row As Integer = 0 To sv.RowCount - 1
            Dim val As String = Trim(sv.Cells(row, col).Value)
            list.Add(val)
        Next
        Return list
    End Function
    ''' <summary>
    ''' Numbers the non-blank cells of column 0 consecutively from 1, so rows a, blank, b give (1,
    ''' a) and (2, b).
    ''' </summary>
    Public Shared Function CellToList(sv As FarPoint.Win.Spread.SheetView) As List(Of (SEQ As Integer, Myung As String))
        Dim list As New List(Of (SEQ As Integer, Myung As String))
        Dim iSeq As Integer = 0
        For row As Integer = 0 To sv.RowCount - 1
            Dim Myung As String = Trim(sv.Cells(row, 0).Value)
            If Myung <> "" Then
                iSeq += 1
                list.Add((iSeq, Myung))
            End If
        Next
        Return list
    End Function


End Class
